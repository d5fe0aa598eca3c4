' Drives the flat-rate declaration (Pauschaldeklaration) grids of the form: eight grid views, one
' per line (F, ED, LW, ST) plus a BU counterpart for each, share the same column layout, editing
' rules and handlers. When the user enters an increase in a row, ValidatingEditor caps it at the
' row's maximum, turns the row's rate into a premium, and writes both back into the row.
' BerechnungBeitraegePauschaldeklartionen then sums the cBeitrag column of every grid and passes
' the eight totals to objSparteGewerbe.ErhEntschaedigungsgrenzen. Reset, delete and row updates
' all end in that same recalculation, or in passing zeros to it. The last grid the user entered is
' kept in a field so that delete acts on that grid only.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Customization

Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets up one flat-rate grid view; the same layout serves all eight views. Columns are looked
    ''' up by field name, so the view must already be bound to a source with these fields before
    ''' this runs. Every column except cErhoehung is made read-only and shaded with the read-only
    ''' colour.
    ''' </summary>
    Private Shared Sub SetLayoutPD(ByRef oGrid As GridView)


        With oGrid
            ' Stays hidden from the user but remains in the row, because the delete button reads
            ' it to decide whether a row may be removed.
            Dim cCol_nManuell As GridColumn = .Columns("bManuell")
            cCol_nManuell.Visible = False

            Dim cCol_Ziffer As GridColumn = .Columns("cZiffer")
            cCol_Ziffer.OptionsColumn.AllowEdit = False
            cCol_Ziffer.Caption = "Ziffer/Position"
            cCol_Ziffer.Width = 80
            cCol_Ziffer.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            cCol_Ziffer.AppearanceCell.BorderColor = Color.Transparent
            ' Transparent border plus READONLY_COLOR is the look that every non-editable column
            ' here shares.
            cCol_Ziffer.AppearanceCell.BackColor = globalLayout.READONLY_COLOR


            Dim cCol_Text As GridColumn = .Columns("cKlartext")
            cCol_Text.OptionsColumn.AllowEdit = False
            cCol_Text.Caption = "Klartext zur Ziffer/Position"
            cCol_Text.Width = 400
            cCol_Text.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            cCol_Text.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top


            ' The memo editor lets long texts sit in one cell; with NoWrap set above, the text
            ' stays on one line unless the row grows.
            Dim oRepEdit_Text As RepositoryItemMemoEdit = New RepositoryItemMemoEdit
            cCol_Text.ColumnEdit = oRepEdit_Text
            cCol_Text.AppearanceCell.BorderColor = Color.Transparent
            cCol_Text.AppearanceCell.BackColor = globalLayout.READONLY_COLOR


            Dim cCol_Bis As GridColumn = .Columns("cBisAuf")
            cCol_Bis.OptionsColumn.AllowEdit = False
            cCol_Bis.Caption = "bis/auf"
            cCol_Bis.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            cCol_Bis.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            cCol_Bis.Width = 80
            cCol_Bis.AppearanceCell.BorderColor = Color.Transparent
            cCol_Bis.AppearanceCell.BackColor = globalLayout.READONLY_COLOR


            Dim cCol_VSe As GridColumn = .Columns("cVSe")
            cCol_VSe.OptionsColumn.AllowEdit = False
            cCol_VSe.Caption = "Prozent * VSe"
            cCol_VSe.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            cCol_VSe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            cCol_VSe.Width = 100
            cCol_VSe.AppearanceCell.BorderColor = Color.Transparent
            cCol_VSe.AppearanceCell.BackColor = globalLayout.READONLY_COLOR

            Dim cCol_Hoech As GridColumn = .Columns("cHoechstens")
            cCol_Hoech.OptionsColumn.AllowEdit = False
            cCol_Hoech.Caption = "höchstens"
            cCol_Hoech.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            cCol_Hoech.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            cCol_Hoech.Width = 100
            cCol_Hoech.AppearanceCell.BorderColor = Color.Transparent
            cCol_Hoech.AppearanceCell.BackColor = globalLayout.READONLY_COLOR

            ' This is the only column without AllowEdit = False, so it is the user's single input
            ' cell. The black border, switched on through UseBorderColor, marks it apart from the
            ' shaded read-only columns.
            Dim cCol_ErhoeVSe As GridColumn = .Columns("cErhoehung")
            cCol_ErhoeVSe.Caption = "Erhöhung VSe um"
            cCol_ErhoeVSe.Width = 100
            cCol_ErhoeVSe.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            cCol_ErhoeVSe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            cCol_ErhoeVSe.AppearanceCell.BorderColor = Color.Black
            cCol_ErhoeVSe.AppearanceCell.Options.UseBorderColor = True

            Dim cCol_Maximal As GridColumn = .Columns("cMaximal")
            cCol_Maximal.Caption = "maximale Erhöhung"
            cCol_Maximal.OptionsColumn.AllowEdit = False
            cCol_Maximal.Width = 100
            cCol_Maximal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            cCol_Maximal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            cCol_Maximal.AppearanceCell.BorderColor = Color.Transparent
            cCol_Maximal.AppearanceCell.BackColor = globalLayout.READONLY_COLOR

            Dim cCol_Satz As GridColumn = .Columns("cBeitragssatz")
            cCol_Satz.OptionsColumn.AllowEdit = False
            cCol_Satz.Caption = "Beitragssatz"
            cCol_Satz.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            cCol_Satz.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            cCol_Satz.Width = 90
            cCol_Satz.AppearanceCell.BorderColor = Color.Transparent
            cCol_Satz.AppearanceCell.BackColor = globalLayout.READONLY_COLOR

            Dim cCol_Betrag As GridColumn = .Columns("cBeitrag")
            cCol_Betrag.OptionsColumn.AllowEdit = False
            cCol_Betrag.Caption = "Beitrag"
            cCol_Betrag.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            cCol_Betrag.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            cCol_Betrag.Width = 100
            cCol_Betrag.AppearanceCell.BorderColor = Color.Transparent
            cCol_Betrag.AppearanceCell.BackColor = globalLayout.READONLY_COLOR
        End With

    End Sub


    ''' <summary>
    ''' DataTable.Clear removes all rows but keeps the columns, so a grid bound to the table keeps
    ''' its column layout.
    ''' </summary>
    Private Shared Sub ResetPD(ByRef oDT As DataTable)
        oDT.Clear()
    End Sub

    ''' <summary>
    ''' Removes every row whose cZiffer begins with "III.11." from the given view.
    ''' </summary>
    Private Shared Sub AnfrageWgZeichnungsverbot(ByRef oGrid As GridView)
        Dim nRow As Int16
        With oGrid
            ' Walks from the last handle down to 0, so deleting a row does not shift rows that
            ' have not been visited yet.
            For nRow = .RowCount To 0 Step (-1)
                ' Mid with start 1 and length 7 compares only the first seven characters, so any
                ' longer code with that prefix matches as well.
                If Mid(.GetRowCellValue(nRow, "cZiffer"), 1, 7) = "III.11." Then
                    .DeleteRow(nRow)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Fills cVSe from cBisAuf as a money amount: the percentage in cBisAuf times the sum nVSU.
    ''' </summary>
    Private Shared Sub CalcVSUGrenzePD(ByRef oGrid As GridView, ByVal nVSU As Double)
        Dim nRow As Int16
        Dim strBisAuf As String
        With oGrid

            For nRow = 0 To .RowCount
                strBisAuf = .GetRowCellValue(nRow, "cBisAuf")
                ' An empty cBisAuf is written through unchanged, so cVSe is cleared for rows
                ' without a percentage.
                If strBisAuf <> "" Then
                    ' Example: with nVSU = 500000 and cBisAuf "10%", the "%" is stripped. If MyDec
                    ' reads "10" as 10, this gives 500000 * 10 / 100 = 50000, shown as "50,000 €"
                    ' in the current culture's grouping.
                    strBisAuf = Format(nVSU * CType(MyDec(Replace(strBisAuf, "%", "")), Double) / 100, "#,##0 €")
                End If
                .SetRowCellValue(nRow, "cVSe", strBisAuf)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Adds up the cBeitrag texts of each grid into one total per grid and hands all eight totals
    ''' on. Rows are read as display strings and converted through MyDec.
    ''' </summary>
    Private Sub BerechnungBeitraegePauschaldeklartionen()
        Dim dBeitragFE As Decimal
        Dim dBeitragED As Decimal
        Dim dBeitragLW As Decimal
        Dim dBeitragST As Decimal
        Dim dBeitragFEBU As Decimal
        Dim dBeitragEDBU As Decimal
        Dim dBeitragLWBU As Decimal
        Dim dBeitragSTBU As Decimal
        Dim nRowPD As Int16
        Dim nRowPDMax As Int16

        With objGridViewPD_F
            nRowPDMax = .RowCount
            For nRowPD = 0 To nRowPDMax
                dBeitragFE += MyDec(.GetRowCellValue(nRowPD, "cBeitrag"))
            Next
        End With

        With objGridViewPD_ED
            nRowPDMax = .RowCount
            For nRowPD = 0 To nRowPDMax
                dBeitragED += MyDec(.GetRowCellValue(nRowPD, "cBeitrag"))
            Next
        End With

        With objGridViewPD_LW
            nRowPDMax = .RowCount
            For nRowPD = 0 To nRowPDMax
                dBeitragLW += MyDec(.GetRowCellValue(nRowPD, "cBeitrag"))
            Next
        End With

        With objGridViewPD_ST
            nRowPDMax = .RowCount
            For nRowPD = 0 To nRowPDMax
                dBeitragST += MyDec(.GetRowCellValue(nRowPD, "cBeitrag"))
            Next
        End With


        ' A BU grid is counted only when its product is active; otherwise its total stays at the
        ' Decimal default of 0.
        If objSparteGewerbe.TarifierungFEBU.ProduktAktiv Then
            With objGridViewPD_F_BU
                nRowPDMax = .RowCount
                For nRowPD = 0 To nRowPDMax
                    dBeitragFEBU += MyDec(.GetRowCellValue(nRowPD, "cBeitrag"))
                Next
            End With
        End If
        If objSparteGewerbe.TarifierungEDBU.ProduktAktiv Then
            With objGridViewPD_ED_BU
                nRowPDMax = .RowCount
                For nRowPD = 0 To nRowPDMax
                    dBeitragEDBU += MyDec(.GetRowCellValue(nRowPD, "cBeitrag"))
                Next
            End With
        End If
        If objSparteGewerbe.TarifierungLWBU.ProduktAktiv Then
            With objGridViewPD_LW_BU
                nRowPDMax = .RowCount
                For nRowPD = 0 To nRowPDMax
                    dBeitragLWBU += MyDec(.GetRowCellValue(nRowPD, "cBeitrag"))
                Next
            End With
        End If
        If objSparteGewerbe.TarifierungSTBU.ProduktAktiv Then
            With objGridViewPD_ST_BU
                nRowPDMax = .RowCount
                For nRowPD = 0 To nRowPDMax
                    dBeitragSTBU += MyDec(.GetRowCellValue(nRowPD, "cBeitrag"))
                Next
            End With
        End If
        ' The argument order is fixed: the four main totals FE, ED, LW, ST, then the four BU
        ' totals in the same order.
        objSparteGewerbe.ErhEntschaedigungsgrenzen(dBeitragFE, dBeitragED, dBeitragLW, dBeitragST, dBeitragFEBU, dBeitragEDBU, dBeitragLWBU, dBeitragSTBU)
    End Sub


    ''' <summary>
    ''' Any committed row edit in any of the eight views triggers a full recalculation of the
    ''' totals.
    ''' </summary>
    Private Sub objGridViewPD_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles objGridViewPD_F.RowUpdated, objGridViewPD_ED.RowUpdated, objGridViewPD_LW.RowUpdated, objGridViewPD_ST.RowUpdated, objGridViewPD_F_BU.RowUpdated, objGridViewPD_ED_BU.RowUpdated, objGridViewPD_LW_BU.RowUpdated, objGridViewPD_ST_BU.RowUpdated
        BerechnungBeitraegePauschaldeklartionen()
    End Sub


    ''' <summary>
    ''' Runs before an edited cell value is accepted in any of the eight views. It normalises the
    ''' entered increase, caps it, computes the row premium and then refreshes the totals. The
    ''' focused row is the edited row, so all reads and writes go through the Focused* methods.
    ''' </summary>
    Private Sub objGridViewPD_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles objGridViewPD_F.ValidatingEditor, objGridViewPD_ED.ValidatingEditor, objGridViewPD_LW.ValidatingEditor, objGridViewPD_ST.ValidatingEditor, objGridViewPD_F_BU.ValidatingEditor, objGridViewPD_ED_BU.ValidatingEditor, objGridViewPD_LW_BU.ValidatingEditor, objGridViewPD_ST_BU.ValidatingEditor

        Dim strValue As String
        Dim nVSU As Double
        Dim nMax As Double
        Dim dBeitragSatz As Double
        Dim cGrid As GridView

        cGrid = CType(sender, GridView)

        strValue = ""

        If Not IsDBNull(e.Value) Then strValue = e.Value
        ' The input is rounded to whole units away from zero, for example 1234.5 becomes 1235 and
        ' 1234.4 becomes 1234. Negative results are then raised to 0.
        nVSU = Math.Round(MyDec(strValue), 0, MidpointRounding.AwayFromZero)
        If nVSU < 0 Then nVSU = 0
        ' Zero, negative or empty input goes to the Else branch, which clears the cell together
        ' with its derived columns.
        If nVSU > 0 And strValue <> "" Then
            ' The cap applies only when the row has a cMaximal text; rows without one accept any
            ' positive amount.
            If cGrid.GetFocusedRowCellValue("cMaximal") <> "" Then
                nMax = CType(MyDec(cGrid.GetFocusedRowCellValue("cMaximal")), Double)
                If nVSU > nMax Then
                    nVSU = nMax
                    ' The capped amount is written back into the editor value, so the cell itself
                    ' shows the maximum instead of the typed amount.
                    e.Value = Format(nVSU, "#,##0 €")
                End If
            End If

            ' The formatted increase is also stored in cErhoehung explicitly, keeping the cell in
            ' the same "#,##0 €" format as the other amount columns.
            cGrid.SetFocusedRowCellValue("cErhoehung", Format(nVSU, "#,##0 €"))

            dBeitragSatz = 0

            ' The rate is stored as text with a per-mille sign; stripping "‰" leaves a number such
            ' as "1,5", which is then read as 1.5.
            If IsNumeric(Replace((cGrid.GetFocusedRowCellValue("cBeitragssatz")), "‰", "")) Then
                dBeitragSatz = CType(MyDec(Replace((cGrid.GetFocusedRowCellValue("cBeitragssatz")), "‰", "")), Double)
            Else
                ' The codes "BBS" and "BM3" stand in place of a number and take the base rate
                ' BSTarif of the line that owns this grid. The Case strings must match the views'
                ' Name properties exactly, or the rate falls to 0.
                If cGrid.GetFocusedRowCellValue("cBeitragssatz") = "BBS" Or cGrid.GetFocusedRowCellValue("cBeitragssatz") = "BM3" Then
                    Debug.Print(cGrid.Name)
                    Select Case cGrid.Name
                        Case "objGridViewPD_F"
                            dBeitragSatz = CType(objSparteGewerbe.TarifierungFE.BSTarif, Double)

                        Case "objGridViewPD_ED"
                            dBeitragSatz = CType(objSparteGewerbe.TarifierungED.BSTarif, Double)

                        Case "objGridViewPD_LW"

                            dBeitragSatz = CType(objSparteGewerbe.TarifierungLW.BSTarif, Double)

                        Case "objGridViewPD_ST"
                            dBeitragSatz = CType(objSparteGewerbe.TarifierungST.BSTarif, Double)

                        Case "objGridViewPD_F_BU"
                            dBeitragSatz = CType(objSparteGewerbe.TarifierungFEBU.BSTarif, Double)

                        Case "objGridViewPD_ED_BU"
                            dBeitragSatz = CType(objSparteGewerbe.TarifierungEDBU.BSTarif, Double)

                        Case "objGridViewPD_LW_BU"

                            dBeitragSatz = CType(objSparteGewerbe.TarifierungLWBU.BSTarif, Double)

                        Case "objGridViewPD_ST_BU"
                            dBeitragSatz = CType(objSparteGewerbe.TarifierungSTBU.BSTarif, Double)

                        Case Else
                            dBeitragSatz = 0
                    End Select



                    ' For "BM3" a nonzero base rate below 3 is raised to 3. For example, a BSTarif
                    ' of 2 gives 3, 4.5 stays 4.5, and 0 stays 0.
                    If cGrid.GetFocusedRowCellValue("cBeitragssatz") = "BM3" Then
                        If dBeitragSatz <> 0 And dBeitragSatz < 3 Then
                            dBeitragSatz = 3
                        End If
                    End If
                End If
            End If
            ' The premium is the increase times the per-mille rate. Example: 100000 at 1.5 ‰ gives
            ' 100000 * 1.5 / 1000 = 150, shown as "150.00 €".
            cGrid.SetFocusedRowCellValue("cBeitrag", Format(nVSU * dBeitragSatz / 1000, "#,##0.00 €"))
        Else
            ' Clearing e.Value empties the edited cell, and the two derived columns are emptied so
            ' that no stale premium remains in the totals.
            e.Value = ""
            cGrid.SetFocusedRowCellValue("cErhoehung", "")
            cGrid.SetFocusedRowCellValue("cBeitrag", "")

        End If

        ' This runs on both branches, so a cleared row also lowers the totals at once.
        BerechnungBeitraegePauschaldeklartionen()
    End Sub

    ''' <summary>
    ''' After confirmation, empties the increase and premium of every row in all eight grids; other
    ''' columns stay as they are. This happens only when the dialog returns Ok.
    ''' </summary>
    Private Sub cmdPDReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDReset1.Click
        Dim nRow As Int16

        If RentadorMsgBox("Möchten Sie tatsächliche sämtliche erfassten Erhöhungswerte für die Pauschaldeklaration entfernen?", MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then

            For nRow = 0 To objGridViewPD_F.RowCount
                objGridViewPD_F.SetRowCellValue(nRow, "cErhoehung", "")
                objGridViewPD_F.SetRowCellValue(nRow, "cBeitrag", "")
            Next
            For nRow = 0 To objGridViewPD_ED.RowCount
                objGridViewPD_ED.SetRowCellValue(nRow, "cErhoehung", "")
                objGridViewPD_ED.SetRowCellValue(nRow, "cBeitrag", "")
            Next
            For nRow = 0 To objGridViewPD_LW.RowCount
                objGridViewPD_LW.SetRowCellValue(nRow, "cErhoehung", "")
                objGridViewPD_LW.SetRowCellValue(nRow, "cBeitrag", "")
            Next
            For nRow = 0 To objGridViewPD_ST.RowCount
                objGridViewPD_ST.SetRowCellValue(nRow, "cErhoehung", "")
                objGridViewPD_ST.SetRowCellValue(nRow, "cBeitrag", "")
            Next
            For nRow = 0 To objGridViewPD_F_BU.RowCount
                objGridViewPD_F_BU.SetRowCellValue(nRow, "cErhoehung", "")
                objGridViewPD_F_BU.SetRowCellValue(nRow, "cBeitrag", "")
            Next
            For nRow = 0 To objGridViewPD_ED_BU.RowCount
                objGridViewPD_ED_BU.SetRowCellValue(nRow, "cErhoehung", "")
                objGridViewPD_ED_BU.SetRowCellValue(nRow, "cBeitrag", "")
            Next
            For nRow = 0 To objGridViewPD_LW_BU.RowCount
                objGridViewPD_LW_BU.SetRowCellValue(nRow, "cErhoehung", "")
                objGridViewPD_LW_BU.SetRowCellValue(nRow, "cBeitrag", "")
            Next
            For nRow = 0 To objGridViewPD_ST_BU.RowCount
                objGridViewPD_ST_BU.SetRowCellValue(nRow, "cErhoehung", "")
                objGridViewPD_ST_BU.SetRowCellValue(nRow, "cBeitrag", "")
            Next

            ' No sums are needed here because every cBeitrag was just emptied, so all eight totals
            ' are passed as zero.
            objSparteGewerbe.ErhEntschaedigungsgrenzen(0, 0, 0, 0, 0, 0, 0, 0)

        End If
    End Sub

    ' The flat-rate declaration grid the user last entered; its marked row is the one to delete.
    Private m_oPDGridZuletzt As DevExpress.XtraGrid.GridControl

    ''' <summary>
    ''' Each of the eight grid controls records itself on entry, so the delete button knows which
    ''' grid holds the row the user last focused.
    ''' </summary>
    Private Sub objGridControlPD_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles objGridControlPD_F.Enter, objGridControlPD_ED.Enter, objGridControlPD_LW.Enter, objGridControlPD_ST.Enter, objGridControlPD_F_BU.Enter, objGridControlPD_ED_BU.Enter, objGridControlPD_LW_BU.Enter, objGridControlPD_ST_BU.Enter
        m_oPDGridZuletzt = CType(sender, DevExpress.XtraGrid.GridControl)
    End Sub

    ''' <summary>
    ''' Deletes the focused row on the current tab, in either the main grid or its BU grid, but only
    ''' for manually added rows.
    ''' </summary>
    Private Sub cmdPDDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDDel1.Click
        Dim cGrid As GridView
        ' Tab pages 0 to 3 map to the F, ED, LW and ST views; any other index falls back to F.
        Select Case tabPD.SelectedTabPageIndex
            Case 0
                cGrid = objGridViewPD_F
            Case 1
                cGrid = objGridViewPD_ED
            Case 2
                cGrid = objGridViewPD_LW
            Case 3
                cGrid = objGridViewPD_ST
            Case Else
                cGrid = objGridViewPD_F
        End Select

        Dim cGridBU As GridView = cGrid

        ' The BU view is used only when its grid control is enabled; otherwise cGridBU is the main
        ' view, so both checks below look at the same grid.
        Select Case tabPD.SelectedTabPageIndex
            Case 0
                If objGridControlPD_F_BU.Enabled = True Then
                    cGridBU = objGridViewPD_F_BU
                Else
                    cGridBU = cGrid
                End If
            Case 1
                If objGridControlPD_ED_BU.Enabled = True Then
                    cGridBU = objGridViewPD_ED_BU
                Else
                    cGridBU = cGrid
                End If
            Case 2
                If objGridControlPD_LW_BU.Enabled = True Then
                    cGridBU = objGridViewPD_LW_BU
                Else
                    cGridBU = cGrid
                End If
            Case 3
                If objGridControlPD_ST_BU.Enabled = True Then
                    cGridBU = objGridViewPD_ST_BU
                Else
                    cGridBU = cGrid
                End If
            Case Else
                If objGridControlPD_F_BU.Enabled = True Then
                    cGridBU = objGridViewPD_F_BU
                Else
                    cGridBU = cGrid
                End If
        End Select

        ' Only the grid the user last entered counts, so a row focused in the other grid is not
        ' deleted; the second delete check then only repeats the first.
        If m_oPDGridZuletzt Is cGridBU.GridControl Then cGrid = cGridBU Else cGridBU = cGrid

        ' Any exception while reading the flag or deleting ends in a message asking the user to
        ' re-enter the flat-rate declarations; the totals are not recalculated in that case.
        Try

            ' Only rows flagged bManuell can be deleted.
            If CType(cGrid.GetFocusedRowCellValue("bManuell"), Boolean) Then
                cGrid.DeleteRow(cGrid.FocusedRowHandle)
            ElseIf CType(cGridBU.GetFocusedRowCellValue("bManuell"), Boolean) Then
                cGridBU.DeleteRow(cGridBU.FocusedRowHandle)
            Else
                RentadorMsgBox("Sie können nur manuell hinzugefügte Pauschaldeklarationen löschen." & vbNewLine & _
                               "Bitte markieren Sie die entsprechende Zeile!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
            End If
            ' Recalculates after a row is removed so that the premium totals no longer include it.
            Call BerechnungBeitraegePauschaldeklartionen()
        Catch ex As Exception
            RentadorMsgBox("Diese Antrag wurde mit einer ältern Version der Anwendung erstellt." & vbNewLine & _
                           "Sie können die mit einer ältern Version erfassten Pauschaldeklarationen leider nicht einzeln löschen." & vbNewLine & _
                           "Bitte erfassen Sie die Pauschaldeklarationen neu!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
        End Try

    End Sub
End Class

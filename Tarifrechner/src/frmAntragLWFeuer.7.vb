' Manages the flat-rate declaration grids of the agricultural application form: eight grid views,
' a main and a BU variant for each of the four tabs F, ED, LW and ST, with DataTables behind them
' such as oDT_F and oDT_F_BU. The only user input is the "cErhoehung" column. ValidatingEditor
' rounds and caps that amount and derives the row's premium from a per-mille rate, and the add,
' delete and reset buttons change rows through the selected tab's views or tables. Every change
' ends with a call to BerechnungBeitraegePauschaldeklartionen so the totals stay current. The
' Enter handler records the grid last entered in m_oPDGridZuletzt, and the delete button reads it.
' Option Strict Off lets the Object cell values from GetRowCellValue be compared and tested
' directly as strings or Booleans.
Option Strict Off
Option Explicit On

Imports System.Math
Imports DevExpress
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Prozeduren"

#Region "private"
    ''' <summary>
    ''' Styles one declaration grid view by field name, so the view must contain all of these
    ''' columns. Every visible column is read-only with the read-only background, except
    ''' "cErhoehung", which keeps editing enabled and gets a black border to mark it as the input
    ''' cell.
    ''' </summary>
    Private Shared Sub SetLayoutPD(ByRef oGrid As DevExpress.XtraGrid.Views.Grid.GridView)
        With oGrid
            With .Columns("bManuell")
                ' The column is hidden, but its value still decides in cmdPDDel_Click whether a
                ' row may be deleted.
                .Visible = False
            End With

            With .Columns("cZiffer")
                .OptionsColumn.AllowEdit = False
                .Caption = "Ziffer/Position"
                .Width = 80
                .AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = globalLayout.READONLY_COLOR
            End With

            With .Columns("cKlartext")
                .OptionsColumn.AllowEdit = False
                .Caption = "Klartext zur Ziffer/Position"
                .Width = 400
                .AppearanceCell.TextOptions.WordWrap = Utils.WordWrap.Wrap
                .AppearanceCell.TextOptions.VAlignment = Utils.VertAlignment.Center
                ' The memo editor works with WordWrap above so long texts wrap inside the
                ' 400-pixel cell and are not cut off.
                .ColumnEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = globalLayout.READONLY_COLOR
            End With

            With .Columns("cBisAuf")
                .OptionsColumn.AllowEdit = False
                .Caption = "bis/auf"
                .AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
                .AppearanceCell.TextOptions.VAlignment = Utils.VertAlignment.Center
                .Width = 80
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = globalLayout.READONLY_COLOR
            End With

            With .Columns("cVSe")
                .OptionsColumn.AllowEdit = False
                .Caption = "Prozent * VSe"
                .AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
                .AppearanceCell.TextOptions.VAlignment = Utils.VertAlignment.Center
                .Width = 100
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = globalLayout.READONLY_COLOR
            End With

            With .Columns("cHoechstens")
                .OptionsColumn.AllowEdit = False
                .Caption = "höchstens"
                .AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
                .AppearanceCell.TextOptions.VAlignment = Utils.VertAlignment.Center
                .Width = 100
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = globalLayout.READONLY_COLOR
            End With

            ' This is the only column whose AllowEdit is not switched off, so user edits reach
            ' ValidatingEditor only through this cell.
            With .Columns("cErhoehung")
                .Caption = "Erhöhung VSe um"
                .Width = 100
                .AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
                .AppearanceCell.TextOptions.VAlignment = Utils.VertAlignment.Center
                .AppearanceCell.BorderColor = Color.Black
                ' Without UseBorderColor the black border colour set above would not be applied.
                .AppearanceCell.Options.UseBorderColor = True
            End With

            With .Columns("cMaximal")
                .Caption = "maximale Erhöhung"
                .OptionsColumn.AllowEdit = False
                .Width = 100
                .AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
                .AppearanceCell.TextOptions.VAlignment = Utils.VertAlignment.Center
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = globalLayout.READONLY_COLOR
            End With

            With .Columns("cBeitragssatz")
                .OptionsColumn.AllowEdit = False
                .Caption = "Beitragssatz"
                .AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
                .AppearanceCell.TextOptions.VAlignment = Utils.VertAlignment.Center
                .Width = 90
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = globalLayout.READONLY_COLOR
            End With

            With .Columns("cBeitrag")
                .OptionsColumn.AllowEdit = False
                .Caption = "Beitrag"
                .AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
                .AppearanceCell.TextOptions.VAlignment = Utils.VertAlignment.Center
                .Width = 100
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = globalLayout.READONLY_COLOR
            End With
        End With
    End Sub
    ''' <summary>
    ''' DataTable.Clear removes all rows but keeps the columns, so a grid bound to the table shows
    ''' an empty list with its layout intact.
    ''' </summary>
    Private Shared Sub ResetPD(ByRef oDT As DataTable)
        oDT.Clear()
    End Sub
    ''' <summary>
    ''' Removes every row whose "cZiffer" starts with the seven characters "III.11.". For example,
    ''' "III.11.2" is removed and "III.1.12" is kept.
    ''' </summary>
    Private Shared Sub AnfrageWgZeichnungsverbot(ByRef oGrid As GridView)
        ' The loop walks backwards so that deleting a row does not shift the handles of rows that
        ' have not been checked yet.
        For nRow As Int16 = oGrid.RowCount To 0 Step -1
            If Mid(oGrid.GetRowCellValue(nRow, "cZiffer"), 1, 7) = "III.11." Then
                oGrid.DeleteRow(nRow)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills "cVSe" in each row with the "cBisAuf" percentage applied to nVSU. For example, nVSU
    ''' 500000 and a percentage of 10 give 500000 * 10 / 100 = 50000, shown with thousands grouping
    ''' and a euro sign.
    ''' </summary>
    Private Shared Sub CalcVSUGrenzePD(ByRef oGrid As GridView, nVSU As Double)
        Dim sTemp As String

        For nRow As Int16 = 0 To oGrid.RowCount
            sTemp = oGrid.GetRowCellValue(nRow, "cBisAuf")
            ' An empty "cBisAuf" is written back unchanged, so "cVSe" is emptied rather than
            ' showing 0 €.
            If sTemp <> "" Then
                ' The "%" that cmdPDAdd_Click appends to "cBisAuf" is removed before the number is
                ' parsed.
                sTemp = Format(nVSU * System.Convert.ToDouble(MyDec(Replace(sTemp, "%", ""))) / 100, "#,##0 €")
            End If
            oGrid.SetRowCellValue(nRow, "cVSe", sTemp)
        Next
    End Sub
#End Region ' Private

#Region "Events"
    ''' <summary>
    ''' Each of the eight views recalculates the totals after a row is committed, so totals follow
    ''' edits in any tab, main or BU.
    ''' </summary>
    Private Sub objGridViewPD_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles objGridViewPD_F.RowUpdated, objGridViewPD_F_BU.RowUpdated, objGridViewPD_ED.RowUpdated, _
                                                                                                                                                                objGridViewPD_ED_BU.RowUpdated, objGridViewPD_LW.RowUpdated, objGridViewPD_LW_BU.RowUpdated, _
                                                                                                                                                                objGridViewPD_ST.RowUpdated, objGridViewPD_ST_BU.RowUpdated
        BerechnungBeitraegePauschaldeklartionen()
    End Sub

    ''' <summary>
    ''' Runs when an edit is committed in any of the eight views. The typed amount is rounded to
    ''' whole euros, with 2.5 becoming 3 and 2.4 becoming 2, and negative values become 0. A
    ''' positive amount is capped at "cMaximal" and written to "cErhoehung". The premium is then
    ''' that amount times the row's per-mille rate divided by 1000. A zero or empty entry clears
    ''' both "cErhoehung" and "cBeitrag".
    ''' </summary>
    Private Sub objGridViewPD_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles objGridViewPD_F.ValidatingEditor, _
                                            objGridViewPD_F_BU.ValidatingEditor, objGridViewPD_ED.ValidatingEditor, _
                                            objGridViewPD_ED_BU.ValidatingEditor, objGridViewPD_LW.ValidatingEditor, _
                                            objGridViewPD_LW_BU.ValidatingEditor, objGridViewPD_ST.ValidatingEditor, _
                                            objGridViewPD_ST_BU.ValidatingEditor
        ' Endbetrag, der weiterverarbeitet wird
        Dim tempEndbetrag As Double
        ' Holds the rate in per mille. It stays 0 when no rate can be found, and then the premium
        ' is 0,00 €.
        Dim tempBeitragsSatzVersicherungssumme As Double
        Dim sSparte As String

        Dim theGrid As GridView = CType(sender, GridView)
        Dim sValue As String = ""

        ' A DBNull cell leaves sValue empty, which leads to the clearing branch below.
        If Not IsDBNull(e.Value) Then sValue = System.Convert.ToString(e.Value)

        ' Eingegebenes aufrunden (bzw. abrunden, wenn kleiner als 0,50 €)
        tempEndbetrag = Math.Round(MyDec(sValue), 0, MidpointRounding.AwayFromZero)
        ' Clamping to 0 sends negative entries to the same clearing branch as zero or empty input.
        If tempEndbetrag < 0 Then tempEndbetrag = 0
        If tempEndbetrag > 0 And sValue <> "" Then

            ' An empty "cMaximal" means no cap. For example, an entry of 12000 with a maximum of
            ' 10000 is reduced to 10000.
            If theGrid.GetFocusedRowCellValue("cMaximal") <> "" Then
                Dim tempMax As Double = System.Convert.ToDouble(MyDec(theGrid.GetFocusedRowCellValue("cMaximal")))

                If tempEndbetrag > tempMax Then
                    tempEndbetrag = tempMax
                    ' Replacing e.Value makes the editor commit the capped, formatted amount
                    ' instead of what was typed.
                    e.Value = Format(tempEndbetrag, "#,##0 €")
                End If
            End If

            ' Ergebnis in die Anzeige übertragen
            theGrid.SetFocusedRowCellValue("cErhoehung", Format(tempEndbetrag, "#,##0 €"))

            ' Beitragsatz prüfen für Formatierung
            tempBeitragsSatzVersicherungssumme = 0
            ' Rates stored like "2,5 ‰", as cmdPDAdd_Click writes them, become numeric once the
            ' per-mille sign is removed. Only non-numeric codes reach the branch below.
            If IsNumeric(Replace(theGrid.GetFocusedRowCellValue("cBeitragssatz"), "‰", "")) Then
                tempBeitragsSatzVersicherungssumme = System.Convert.ToDouble(MyDec(Replace(theGrid.GetFocusedRowCellValue("cBeitragssatz"), "‰", "")))
            ElseIf theGrid.GetFocusedRowCellValue("cBeitragssatz") = "BBS" Or theGrid.GetFocusedRowCellValue("cBeitragssatz") = "BM3" Then
                Debug.Print(CType(theGrid, DevExpress.XtraGrid.Views.Base.BaseView).Name)
                ' The tariff is chosen by the view's Name, so renaming a view changes which tariff
                ' it uses, or leaves it at 0 through Case Else.
                sSparte = CType(theGrid, DevExpress.XtraGrid.Views.Base.BaseView).Name
                Select Case sSparte
                    ' The F and F_BU views take no tariff rate, so the rate stays 0 and the
                    ' premium becomes 0,00 €.
                    Case "objGridViewPD_F"
                        ' Es wurde kein Beitragssatz angegeben
                    Case "objGridViewPD_ED"
                        tempBeitragsSatzVersicherungssumme = System.Convert.ToDouble(panelSparteLandwirtschaftEDLWST.TarifierungED.BSTarif)

                    Case "objGridViewPD_LW"
                        tempBeitragsSatzVersicherungssumme = System.Convert.ToDouble(panelSparteLandwirtschaftEDLWST.TarifierungLW.BSTarif)

                    Case "objGridViewPD_ST"
                        tempBeitragsSatzVersicherungssumme = System.Convert.ToDouble(panelSparteLandwirtschaftEDLWST.TarifierungST.BSTarif)

                    Case "objGridViewPD_F_BU"

                    Case "objGridViewPD_ED_BU"
                        tempBeitragsSatzVersicherungssumme = System.Convert.ToDouble(panelSparteLandwirtschaftEDLWST.TarifierungEDBU.BSTarif)

                    Case "objGridViewPD_LW_BU"
                        tempBeitragsSatzVersicherungssumme = System.Convert.ToDouble(panelSparteLandwirtschaftEDLWST.TarifierungLWBU.BSTarif)

                    Case "objGridViewPD_ST_BU"
                        tempBeitragsSatzVersicherungssumme = System.Convert.ToDouble(panelSparteLandwirtschaftEDLWST.TarifierungSTBU.BSTarif)

                    Case Else
                        tempBeitragsSatzVersicherungssumme = 0
                End Select
                ' "BM3" raises a nonzero rate below 3 to 3, while a rate of 0 stays 0. For
                ' example, a tariff of 2.4 becomes 3, and an amount of 10000 then gives 10000 * 3
                ' / 1000 = 30.00 €.
                If theGrid.GetFocusedRowCellValue("cBeitragssatz") = "BM3" Then
                    If tempBeitragsSatzVersicherungssumme <> 0 And tempBeitragsSatzVersicherungssumme < 3 Then
                        tempBeitragsSatzVersicherungssumme = 3
                    End If
                End If
            End If
            ' Beitrag aus Erhöhung in die Anzeige übertragen
            theGrid.SetFocusedRowCellValue("cBeitrag", Format(tempEndbetrag * tempBeitragsSatzVersicherungssumme / 1000, "#,##0.00 €"))
        Else
            ' Clearing e.Value commits an empty cell instead of "0".
            e.Value = ""
            theGrid.SetFocusedRowCellValue("cErhoehung", "")
            theGrid.SetFocusedRowCellValue("cBeitrag", "")
        End If

        ' Beitragssumme sowie Kosten aktualisieren
        BerechnungBeitraegePauschaldeklartionen()
    End Sub

    ''' <summary>
    ''' After the user confirms, empties "cErhoehung" and "cBeitrag" in every row of all eight views
    ''' and then recalculates the totals. Rows are not removed, including rows added by hand, and
    ''' all other columns keep their values. Any answer other than Ok changes nothing.
    ''' </summary>
    Private Sub cmdPDReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPDReset1.Click
        Dim vAnswer As Short
        Dim sMsg As String

        sMsg = "Möchten Sie tatsächliche sämtliche erfassten Erhöhungswerte für die Pauschaldeklaration entfernen?"


        vAnswer = RentadorMsgBox(sMsg, MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner")
        If vAnswer = MsgBoxResult.Ok Then
            For i As Int16 = 0 To objGridViewPD_F.RowCount
                objGridViewPD_F.SetRowCellValue(i, "cErhoehung", "")
                objGridViewPD_F.SetRowCellValue(i, "cBeitrag", "")
            Next

            For i As Int16 = 0 To objGridViewPD_ED.RowCount
                objGridViewPD_ED.SetRowCellValue(i, "cErhoehung", "")
                objGridViewPD_ED.SetRowCellValue(i, "cBeitrag", "")
            Next

            For i As Int16 = 0 To objGridViewPD_LW.RowCount
                objGridViewPD_LW.SetRowCellValue(i, "cErhoehung", "")
                objGridViewPD_LW.SetRowCellValue(i, "cBeitrag", "")
            Next

            For i As Int16 = 0 To objGridViewPD_ST.RowCount
                objGridViewPD_ST.SetRowCellValue(i, "cErhoehung", "")
                objGridViewPD_ST.SetRowCellValue(i, "cBeitrag", "")
            Next

            For i As Int16 = 0 To objGridViewPD_F_BU.RowCount
                objGridViewPD_F_BU.SetRowCellValue(i, "cErhoehung", "")
                objGridViewPD_F_BU.SetRowCellValue(i, "cBeitrag", "")
            Next

            For i As Int16 = 0 To objGridViewPD_ED_BU.RowCount
                objGridViewPD_ED_BU.SetRowCellValue(i, "cErhoehung", "")
                objGridViewPD_ED_BU.SetRowCellValue(i, "cBeitrag", "")
            Next

            For i As Int16 = 0 To objGridViewPD_LW_BU.RowCount
                objGridViewPD_LW_BU.SetRowCellValue(i, "cErhoehung", "")
                objGridViewPD_LW_BU.SetRowCellValue(i, "cBeitrag", "")
            Next

            For i As Int16 = 0 To objGridViewPD_ST_BU.RowCount
                objGridViewPD_ST_BU.SetRowCellValue(i, "cErhoehung", "")
                objGridViewPD_ST_BU.SetRowCellValue(i, "cBeitrag", "")
            Next

            ' Beitragssumme sowie Kosten aktualisieren
            BerechnungBeitraegePauschaldeklartionen()
        End If

    End Sub

    ' The flat-rate declaration grid the user last entered; its marked row is the one to delete.
    Private m_oPDGridZuletzt As DevExpress.XtraGrid.GridControl

    ''' <summary>
    ''' Records the grid control that received focus, so that cmdPDDel_Click can tell whether the
    ''' main grid or the BU grid of a tab was used last.
    ''' </summary>
    Private Sub objGridControlPD_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles objGridControlPD_F.Enter, objGridControlPD_ED.Enter, objGridControlPD_LW.Enter, objGridControlPD_ST.Enter, objGridControlPD_F_BU.Enter, objGridControlPD_ED_BU.Enter, objGridControlPD_LW_BU.Enter, objGridControlPD_ST_BU.Enter
        m_oPDGridZuletzt = CType(sender, DevExpress.XtraGrid.GridControl)
    End Sub

    ''' <summary>
    ''' Picks the selected tab's main view, and its BU view if that control is enabled. A tab index
    ''' outside 0 to 3 falls back to the F views. The handler then deletes the focused row only if
    ''' its "bManuell" flag is True, and shows a message otherwise.
    ''' </summary>
    Private Sub cmdPDDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPDDel1.Click
        Dim theGrid As GridView
        Dim theGridBU As GridView

        Select Case tabPD.SelectedTabPageIndex
            Case 0
                theGrid = objGridViewPD_F
            Case 1
                theGrid = objGridViewPD_ED
            Case 2
                theGrid = objGridViewPD_LW
            Case 3
                theGrid = objGridViewPD_ST
            Case Else
                theGrid = objGridViewPD_F
        End Select

        ' Starts the BU view as the main view, so that it refers to a valid view even when the BU
        ' grid is disabled.
        theGridBU = theGrid
        Select Case tabPD.SelectedTabPageIndex
            Case 0
                If objGridControlPD_F_BU.Enabled Then theGridBU = objGridViewPD_F_BU Else theGridBU = theGrid
            Case 1
                If objGridControlPD_ED_BU.Enabled Then theGridBU = objGridViewPD_ED_BU Else theGridBU = theGrid
            Case 2
                If objGridControlPD_LW_BU.Enabled Then theGridBU = objGridViewPD_LW_BU Else theGridBU = theGrid
            Case 3
                If objGridControlPD_ST_BU.Enabled Then theGridBU = objGridViewPD_ST_BU Else theGridBU = theGrid
            Case Else
                If objGridControlPD_F_BU.Enabled Then theGridBU = objGridViewPD_F_BU Else theGridBU = theGrid
        End Select

        ' Only the grid the user last entered counts, so a row focused in the other grid is not
        ' deleted; the second delete check then only repeats the first.
        If m_oPDGridZuletzt Is theGridBU.GridControl Then theGrid = theGridBU Else theGridBU = theGrid

        Try
            ' The Object flag is converted to Boolean implicitly, so only rows created with
            ' bManuell = True, as cmdPDAdd_Click does, pass this test.
            If theGrid.GetFocusedRowCellValue("bManuell") Then
                theGrid.DeleteRow(theGrid.FocusedRowHandle)
            ElseIf theGridBU.GetFocusedRowCellValue("bManuell") Then
                theGridBU.DeleteRow(theGridBU.FocusedRowHandle)
            Else
                RentadorMsgBox("Sie können nur manuell hinzugefügte Pauschaldeklarationen löschen." & vbCrLf & _
                        "Bitte markieren Sie die entsprechende Zeile!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
            End If
            ' Recalculates after a row is removed so that the premium totals no longer include it.
            BerechnungBeitraegePauschaldeklartionen()
        Catch ex As Exception
            ' Any exception while reading the flag or deleting the row shows this message and
            ' leaves the handler without recalculating the totals.
            RentadorMsgBox("Diese Antrag wurde mit einer ältern Version der Anwendung erstellt." & vbCrLf & _
                        "Sie können die mit einer ältern Version erfassten Pauschaldeklarationen leider nicht einzeln löschen." & vbCrLf & _
                        "Bitte erfassen Sie die Pauschaldeklarationen neu!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Opens the add dialog with its main and BU choices enabled according to which of the selected
    ''' tab's grids are enabled. After the dialog is confirmed, the handler builds a manual row in
    ''' the chosen DataTable, fills in the derived "cVSe" and "cBeitrag" values, and recalculates
    ''' the totals.
    ''' </summary>
    Private Sub cmdPDAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPDAdd1.Click
        Dim sTermin As String
        Dim tempRow As DataRow
        Dim tempVSU As Decimal
        Dim theTable As DataTable

        Dim dlgAddPauschaldeklaration As New dlgAddPauschaldeklaration

        Select Case tabPD.SelectedTabPageIndex
            Case 0
                dlgAddPauschaldeklaration.optKlausel.Properties.Items(0).Enabled = objGridControlPD_F.Enabled
                dlgAddPauschaldeklaration.optKlausel.Properties.Items(1).Enabled = objGridControlPD_F_BU.Enabled
            Case 1
                dlgAddPauschaldeklaration.optKlausel.Properties.Items(0).Enabled = objGridControlPD_ED.Enabled
                dlgAddPauschaldeklaration.optKlausel.Properties.Items(1).Enabled = objGridControlPD_ED_BU.Enabled
            Case 2
                dlgAddPauschaldeklaration.optKlausel.Properties.Items(0).Enabled = objGridControlPD_LW.Enabled
                dlgAddPauschaldeklaration.optKlausel.Properties.Items(1).Enabled = objGridControlPD_LW_BU.Enabled
            Case 3
                dlgAddPauschaldeklaration.optKlausel.Properties.Items(0).Enabled = objGridControlPD_ST.Enabled
                dlgAddPauschaldeklaration.optKlausel.Properties.Items(1).Enabled = objGridControlPD_ST_BU.Enabled
            Case Else
                dlgAddPauschaldeklaration.optKlausel.Properties.Items(0).Enabled = objGridControlPD_F.Enabled
                dlgAddPauschaldeklaration.optKlausel.Properties.Items(1).Enabled = objGridControlPD_F_BU.Enabled
        End Select

        ' When only the main grid is available, the choice is hidden and set to the first item, so
        ' the user cannot pick a BU target. In every other case the choice is shown with nothing
        ' selected.
        If dlgAddPauschaldeklaration.optKlausel.Properties.Items(0).Enabled = True And dlgAddPauschaldeklaration.optKlausel.Properties.Items(1).Enabled = False Then
            dlgAddPauschaldeklaration.optKlausel.Visible = False
            dlgAddPauschaldeklaration.optKlausel.SelectedIndex = 0
            dlgAddPauschaldeklaration.GenLabel2.Visible = True
        Else
            dlgAddPauschaldeklaration.optKlausel.Visible = True
            dlgAddPauschaldeklaration.optKlausel.SelectedIndex = -1
            dlgAddPauschaldeklaration.GenLabel2.Visible = False
        End If

        dlgAddPauschaldeklaration.ShowDialog()

        If dlgAddPauschaldeklaration.AddOK = True Then

            ' Inhalt True sends the row to the tab's main table. Any other value sends it to the
            ' tab's BU table.
            If dlgAddPauschaldeklaration.Inhalt = True Then
                Select Case tabPD.SelectedTabPageIndex
                    Case 0
                        theTable = oDT_F
                    Case 1
                        theTable = oDT_ED
                    Case 2
                        theTable = oDT_LW
                    Case 3
                        theTable = oDT_ST
                    Case Else
                        theTable = oDT_F
                End Select
            Else
                Select Case tabPD.SelectedTabPageIndex
                    Case 0
                        theTable = oDT_F_BU
                    Case 1
                        theTable = oDT_ED_BU
                    Case 2
                        theTable = oDT_LW_BU
                    Case 3
                        theTable = oDT_ST_BU
                    Case Else
                        theTable = oDT_F_BU
                End Select
            End If

            tempRow = theTable.NewRow

            ' Setting bManuell to True is what lets cmdPDDel_Click delete this row later.
            tempRow("bManuell") = True
            tempRow("cZiffer") = dlgAddPauschaldeklaration.txtZiffer.Text
            tempRow("cKlartext") = dlgAddPauschaldeklaration.txtKlartext.Text
            ' The " %" and " ‰" suffixes give the stored texts the format that CalcVSUGrenzePD and
            ' ValidatingEditor strip before parsing.
            tempRow("cBisAuf") = IIf(dlgAddPauschaldeklaration.txtBisAuf.Text <> "", dlgAddPauschaldeklaration.txtBisAuf.Text & " %", "")
            tempRow("cHoechstens") = dlgAddPauschaldeklaration.txtHoechstens.Text
            tempRow("cMaximal") = dlgAddPauschaldeklaration.txtMaxErhoerhung.Text
            tempRow("cBeitragssatz") = dlgAddPauschaldeklaration.txtBeitragssatz.Text & " ‰"
            tempRow("cErhoehung") = dlgAddPauschaldeklaration.txtErhoehung.Text

            ' The VSU is read once, when the row is added, and "cVSe" is calculated from it the
            ' same way CalcVSUGrenzePD does.
            tempVSU = panelSparteLandwirtschaftEDLWST.VSU.VSU

            sTermin = dlgAddPauschaldeklaration.txtBisAuf.EditValue
            If sTermin <> "" Then
                sTermin = Format(tempVSU * MyDec(Replace(sTermin, "%", "")) / 100, "#,##0 €")
            End If
            tempRow("cVSe") = sTermin

            ' The premium is rate times increase divided by 1000. For example, a rate of 2,5 ‰ on
            ' an increase of 4000 gives 10.00 €.
            tempRow("cBeitrag") = Format(MyDec(dlgAddPauschaldeklaration.txtBeitragssatz.EditValue) * MyDec(dlgAddPauschaldeklaration.txtErhoehung.EditValue) / 1000, "#,##0.00 €")

            theTable.Rows.Add(tempRow)

            ' Beitragssumme sowie Kosten aktualisieren
            BerechnungBeitraegePauschaldeklartionen()
        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' after its values have been read.
        dlgAddPauschaldeklaration.Dispose()
        dlgAddPauschaldeklaration = Nothing
    End Sub
#End Region ' Events

#End Region ' Prozeduren

#Region "Properties"
    ''' <summary>
    ''' Builds the text block for fire-insured businesses in the surrounding area. When chkCalc_FE
    ''' is unchecked the text is "entfällt". Otherwise it depends on optBetriebUmgebung: index 1
    ''' gives a "none present" text, index 2 or no selection (-1) gives "unbekannt", and any other
    ''' index uses the list from the fire panel.
    ''' </summary>
    Public ReadOnly Property ListeFeuerUmgebung() As String
        Get
            'Liste erstellen der Feuerbetriebe in der Umgebung
            Dim sString As String = ""
            Dim sListe As String = ""

            If chkCalc_FE.Checked = True Then
                If chkCalc_FE.Checked = False Then
                    sListe &= vbLf & vbTab & "entfällt" & vbLf
                ElseIf panelSparteLandwirtschaftFE.optBetriebUmgebung.SelectedIndex = 1 Then
                    sListe &= vbLf & vbTab & "keine Betriebe vorhanden" & vbLf
                ElseIf panelSparteLandwirtschaftFE.optBetriebUmgebung.SelectedIndex = 2 Or panelSparteLandwirtschaftFE.optBetriebUmgebung.SelectedIndex = -1 Then
                    sListe &= vbLf & vbTab & "unbekannt" & vbLf
                Else
                    'Liste erstellen der Feuerbetriebe in der Umgebung
                    sListe &= panelSparteLandwirtschaftFE.GetBetriebeInUmgebung
                End If
            Else
                ' Unlike the checked branch, this text starts without a leading line feed.
                sListe = vbTab & "entfällt" & vbLf
            End If

            sString &= sListe

            Return sString
        End Get
    End Property

#End Region

End Class

' Loads the flat-rate declaration clauses for a tariff from XML into three grids, one each for the
' risks F, LW and ST, and works out contributions from the increase amounts the user enters.
' InitPauschaldeklaration builds or clears the three tables, fills them through ImportPD, styles
' the grids with SetLayoutPD and fills the derived VSe column with CalcVSUGrenzePD. Editing an
' increase in any grid caps it, derives that row's contribution and triggers
' BerechnungBeitraegePauschaldeklartionen. That method totals the contributions per risk into
' Beitrag_FE, Beitrag_LW and Beitrag_ST and raises PauschaldeklarationenChanged. GetErhöhung reads
' single values back by fixed row position.
Imports System.Xml
Imports System.Xml.XPath
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class panelGebäudePauschaldeklaration
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each of these three tables holds the rows for one risk and stays bound to its grid across
    ''' calls. Its column count doubles as the flag that tells InitPauschaldeklaration whether the
    ''' columns still have to be created.
    ''' </summary>
    Private oDT_F As New DataTable
    Private oDT_LW As New DataTable
    Private oDT_ST As New DataTable

#Region "Pauschaldeklaration"

    ''' <summary>
    ''' Refills all three grids for tariff sTarif. On the first call the columns are created. On
    ''' later calls the rows are cleared and the totals are recomputed before the re-import, so
    ''' listeners receive zero totals in between.
    ''' </summary>
    Private Function InitPauschaldeklaration(ByVal sTarif As String, Optional ByVal bMsgAllreadyOK As Boolean = False) As Boolean

        If oDT_F.Columns.Count = 0 Then
            ' Erstinitialisierung, im Falle LOAD
            InitPDDatatable(oDT_F)
            InitPDDatatable(oDT_LW)
            InitPDDatatable(oDT_ST)
        Else
            ResetPD(oDT_F)
            ResetPD(oDT_LW)
            ResetPD(oDT_ST)
            BerechnungBeitraegePauschaldeklartionen()
        End If

        ' Each table is imported before its grid is styled, because SetLayoutPD looks up columns
        ' that only exist once the grid is bound to the table.
        ImportPD(oDT_F, objGridControlPD_F, sTarif, "F")
        SetLayoutPD(objGridViewPD_F)
        ImportPD(oDT_LW, objGridControlPD_LW, sTarif, "LW")
        SetLayoutPD(objGridViewPD_LW)
        ImportPD(oDT_ST, objGridControlPD_ST, sTarif, "ST")
        SetLayoutPD(objGridViewPD_ST)

        ' The VSe column depends on the imported cBisAuf text, so it can only be filled after the
        ' import.
        CalcVSUGrenzePD(objGridViewPD_F, Ort_VSU_FE)
        CalcVSUGrenzePD(objGridViewPD_LW, Ort_VSU_LW)
        CalcVSUGrenzePD(objGridViewPD_ST, Ort_VSU_ST)

        Return True
    End Function

    ''' <summary>
    ''' Every value column is stored as formatted text, for example "50 %" or "2,00 ‰". Callers
    ''' therefore have to strip the unit symbols again before computing with these values. bManuell
    ''' marks rows the user added, and it is the only flag cmdPDDel_Click accepts for deletion.
    ''' </summary>
    Private Shared Sub InitPDDatatable(ByRef oDT As DataTable)
        With oDT
            .Columns.Add("cZiffer", Type.GetType("System.String"))
            .Columns.Add("cKlartext", Type.GetType("System.String"))
            .Columns.Add("cBisAuf", Type.GetType("System.String"))
            .Columns.Add("cVSe", Type.GetType("System.String"))
            .Columns.Add("cHoechstens", Type.GetType("System.String"))
            .Columns.Add("cErhoehung", Type.GetType("System.String"))
            .Columns.Add("cMaximal", Type.GetType("System.String"))
            .Columns.Add("cBeitragssatz", Type.GetType("System.String"))
            .Columns.Add("cBeitrag", Type.GetType("System.String"))
            .Columns.Add("bManuell", Type.GetType("System.Boolean"))
        End With
    End Sub

    ''' <summary>
    ''' Appends one row per Klausel element found under
    ''' /Haupttarif/Pauschaldekalartion/{sTarif}/{sRisiko}. Rows already in oDT are kept, so the
    ''' caller clears the table first. If nothing matches, no rows are added, but the grid is still
    ''' bound.
    ''' </summary>
    Private Sub ImportPD(ByRef oDT As DataTable, ByRef oGrid As GridControl, ByVal sTarif As String, ByVal sRisiko As String)

        Dim sFile As String = FileHaupttarif()
        Dim oDoc As New XmlDocument
        ' The XML is the text that GetEncryptedString returns for the file named by
        ' FileHaupttarif. It is read again on every call, so once per risk.
        oDoc.LoadXml(GetEncryptedString(sFile))

        Dim oNAV As XPathNavigator = oDoc.CreateNavigator()
        Dim oNodeIter As XPathNodeIterator = oNAV.Select(
            String.Format("/Haupttarif/Pauschaldekalartion/{0}/{1}/Klausel", _
                          sTarif, sRisiko))

        While oNodeIter.MoveNext

            Dim oRow As DataRow = oDT.NewRow
            Dim sKlartext As String = ""

            Dim oSel As XPathNavigator = oNodeIter.Current.Clone
            ' The navigator taken from Select(...).Current is moved to a child of the clause with
            ' MoveToFirstChild, and that child's value becomes the clause number.
            Dim oNavItem As XPathNavigator = oSel.Select("/Ziffer").Current.Clone

            oNavItem.MoveToFirstChild()
            Dim sZiffer = oNavItem.Value
            oRow.Item("cZiffer") = sZiffer
            ' Imported clauses are marked as not manual, which makes cmdPDDel_Click refuse to
            ' delete them.
            oRow.Item("bManuell") = False

            oNavItem = oSel.Select("/Klartext").Current.Clone
            If oNavItem.MoveToChild("Klartext", "") = True Then
                oRow.Item("cKlartext") = oNavItem.Value
                sKlartext = oNavItem.Value
            End If

            ' Any failure while reading or formatting one optional field is swallowed. That cell
            ' then stays empty, and the rest of the row is still imported.
            Try
                oNavItem = oSel.Select("/Prozent").Current.Clone
                If oNavItem.MoveToChild("Prozent", "") = True Then
                    ' tun
                    Dim sProzent = oNavItem.Value
                    If sProzent <> "" Then
                        ' The value is stored as a fraction and the "%" format multiplies it by
                        ' 100 again. For example, Prozent 50 gives 0.5, which shows as "50 %".
                        sProzent = Format(CDec(MyDec(sProzent) / 100), "#,##0 %")
                    End If
                    oRow.Item("cBisAuf") = sProzent
                Else
                    oRow.Item("cBisAuf") = ""
                End If

            Catch ex As Exception

            End Try

            Try
                oNavItem = oSel.Select("/Grenze").Current.Clone
                If oNavItem.MoveToChild("Grenze", "") = True Then
                    ' tun
                    Dim sGrenze = oNavItem.Value
                    If sGrenze <> "" Then
                        sGrenze = Format(MyDec(sGrenze), "#,##0 €")
                    End If
                    oRow.Item("cHoechstens") = sGrenze
                Else
                    oRow.Item("cHoechstens") = ""
                End If

            Catch ex As Exception

            End Try

            Try
                oNavItem = oSel.Select("/BS").Current.Clone
                If oNavItem.MoveToChild("BS", "") = True Then
                    ' tun
                    Dim sBS = oNavItem.Value
                    If sBS <> "" Then
                        ' The per-mille format multiplies by 1000. For example, BS 2 gives 0.002,
                        ' which shows as "2,00 ‰" (the decimal mark follows the current culture).
                        ' The validation handler later strips the "‰" and divides the number by
                        ' 1000 again.
                        sBS = Format(CDec(MyDec(sBS) / 1000), "#,##0.00 ‰")
                    End If
                    oRow.Item("cBeitragssatz") = sBS
                Else
                    oRow.Item("cBeitragssatz") = ""
                End If

            Catch ex As Exception

            End Try

            Try
                oNavItem = oSel.Select("/Maximal").Current.Clone
                If oNavItem.MoveToChild("Maximal", "") = True Then
                    ' tun
                    Dim sGrenze = oNavItem.Value
                    If sGrenze <> "" Then
                        sGrenze = Format(MyDec(sGrenze), "#,##0 €")
                    End If
                    oRow.Item("cMaximal") = sGrenze
                Else
                    oRow.Item("cMaximal") = ""
                End If

            Catch ex As Exception

            End Try


            oDT.Rows.Add(oRow)

        End While

        ' Layout is resumed and performed only outside loading.
        With oGrid
            .DataSource = oDT
            .RefreshDataSource()
            If IsLoading = False Then
                .ResumeLayout()
            End If
            If IsLoading = False Then
                .PerformLayout()
            End If
        End With

    End Sub

    ''' <summary>
    ''' Every visible column is read-only with the read-only colour, except cErhoehung. That column
    ''' stays editable and gets a black border so it stands out as the one input field.
    ''' </summary>
    Private Shared Sub SetLayoutPD(ByRef oGrid As GridView)

        With oGrid
            With .Columns("bManuell")
                .Visible = False
            End With

            With .Columns("cZiffer")
                .OptionsColumn.AllowEdit = False
                .Caption = "Ziffer/Position"
                .Width = 80
                .AppearanceCell.TextOptions.VAlignment = VertAlignment.Top
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = READONLY_COLOR
            End With

            With .Columns("cKlartext")
                .OptionsColumn.AllowEdit = False
                .Caption = "Klartext zur Ziffer/Position"
                .Width = 400
                .AppearanceCell.TextOptions.WordWrap = WordWrap.NoWrap
                .AppearanceCell.TextOptions.VAlignment = VertAlignment.Top
                ' The memo editor lets long clause texts be shown in a multi-line cell.
                .ColumnEdit = New RepositoryItemMemoEdit
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = READONLY_COLOR
            End With

            With .Columns("cBisAuf")
                .OptionsColumn.AllowEdit = False
                .Caption = "bis/auf"
                .AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
                .AppearanceCell.TextOptions.VAlignment = VertAlignment.Top
                .Width = 80
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = READONLY_COLOR
            End With

            With .Columns("cVSe")
                .OptionsColumn.AllowEdit = False
                .Caption = "Prozent * VSe"
                .AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
                .AppearanceCell.TextOptions.VAlignment = VertAlignment.Top
                .Width = 100
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = READONLY_COLOR
            End With

            With .Columns("cHoechstens")
                .OptionsColumn.AllowEdit = False
                .Caption = "höchstens"
                .AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
                .AppearanceCell.TextOptions.VAlignment = VertAlignment.Top
                .Width = 100
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = READONLY_COLOR
            End With


            With .Columns("cErhoehung")
                .Caption = "Erhöhung VSe um"
                .Width = 100
                .AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
                .AppearanceCell.TextOptions.VAlignment = VertAlignment.Top
                .AppearanceCell.BorderColor = Color.Black
                .AppearanceCell.Options.UseBorderColor = True
            End With

            With .Columns("cMaximal")
                .Caption = "maximale Erhöhung"
                .OptionsColumn.AllowEdit = False
                .Width = 100
                .AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
                .AppearanceCell.TextOptions.VAlignment = VertAlignment.Top
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = READONLY_COLOR
            End With

            With .Columns("cBeitragssatz")
                .OptionsColumn.AllowEdit = False
                .Caption = "Beitragssatz"
                .AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
                .AppearanceCell.TextOptions.VAlignment = VertAlignment.Top
                .Width = 90
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = READONLY_COLOR
            End With

            With .Columns("cBeitrag")
                .OptionsColumn.AllowEdit = False
                .Caption = "Beitrag"
                .AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
                .AppearanceCell.TextOptions.VAlignment = VertAlignment.Top
                .Width = 100
                .AppearanceCell.BorderColor = Color.Transparent
                .AppearanceCell.BackColor = READONLY_COLOR
            End With

        End With
    End Sub

    Private Shared Sub ResetPD(ByRef oDT As DataTable)
        oDT.Clear()
    End Sub

    ''' <summary>
    ''' Walks the row handles from the end toward 0, so deleting a row does not shift the handles
    ''' that are still to be visited. It removes every row whose clause number starts with
    ''' "III.11.".
    ''' </summary>
    Private Shared Sub AnfrageWgZeichnungsverbot(ByRef oGrid As GridView)
        Dim iRowHandle As Int16
        For iRowHandle = CInt(oGrid.RowCount) To 0 Step -1
            If Mid(oGrid.GetRowCellValue(iRowHandle, "cZiffer"), 1, 7) = "III.11." Then
                oGrid.DeleteRow(iRowHandle)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills cVSe from cBisAuf and the sum nVSU. For example, "50 %" has the "%" removed, and if
    ''' MyDec reads 50, an nVSU of 200000 gives "200.000 €". An empty cBisAuf leaves cVSe empty.
    ''' </summary>
    Private Shared Sub CalcVSUGrenzePD(ByRef oGrid As GridView, ByVal nVSU As Double)
        Dim sResult As String
        Dim i As Int16
        For i = 0 To oGrid.RowCount
            sResult = oGrid.GetRowCellValue(i, "cBisAuf")
            If sResult <> "" Then
                sResult = Format(nVSU * CDbl(MyDec(Replace(sResult, "%", ""))) / 100, "#,##0 €")
            End If
            oGrid.SetRowCellValue(i, "cVSe", sResult)
        Next

    End Sub

    ''' <summary>
    ''' Adds up the cBeitrag text of each grid into its risk total. A risk whose tab page is
    ''' disabled is forced back to 0 even if it has rows. The event is always raised at the end, so
    ''' listeners see the new totals.
    ''' </summary>
    Sub BerechnungBeitraegePauschaldeklartionen()

        Beitrag_FE = 0
        Beitrag_LW = 0
        Beitrag_ST = 0

        Dim i As Int16
        For i = 0 To objGridViewPD_F.RowCount

            Beitrag_FE = Beitrag_FE + MyDec(objGridViewPD_F.GetRowCellValue(i, "cBeitrag"))

        Next

        Dim j As Int16
        For j = 0 To objGridViewPD_LW.RowCount

            Beitrag_LW = Beitrag_LW + MyDec(objGridViewPD_LW.GetRowCellValue(j, "cBeitrag"))

        Next

        Dim k As Int16
        For k = 0 To objGridViewPD_ST.RowCount

            Beitrag_ST = Beitrag_ST + MyDec(objGridViewPD_ST.GetRowCellValue(k, "cBeitrag"))

        Next

        ' Tab pages 0, 1 and 2 are assumed to belong to the F, LW and ST grids, the same order
        ' that cmdPDDel_Click uses.
        If tabPD.TabPages.Item(0).PageEnabled = False Then
            Beitrag_FE = 0
        End If
        If tabPD.TabPages.Item(1).PageEnabled = False Then
            Beitrag_LW = 0
        End If
        If tabPD.TabPages.Item(2).PageEnabled = False Then
            Beitrag_ST = 0
        End If

        RaiseEvent PauschaldeklarationenChanged(Me)

    End Sub

    ''' <summary>
    ''' Returns a value from column sSpalte of a fixed row, chosen by clause number, so it relies on
    ''' the import order of the XML. An unknown clause leaves i at 0 and reads the first row. An
    ''' unknown risk reaches the end with no Return, so the function yields Decimal's default of 0.
    ''' </summary>
    Function GetErhöhung(ByVal sRisiko As String, ByVal sZiffer As String, Optional ByVal sSpalte As String = "cErhoehung") As Decimal
        Dim i As Int16

        If sRisiko = "FE" Then
            Select Case sZiffer
                Case "II.2."
                    i = 0
                Case "III.12."
                    i = 1
            End Select
            Return (MyDec(objGridViewPD_F.GetRowCellValue(i, sSpalte)))

        ElseIf sRisiko = "LW" Then
            Select Case sZiffer
                Case "III.13.a)"
                    i = 0
                Case "III.13.b)"
                    i = 1
                Case "III.14."
                    i = 2
                Case "III.15."
                    ' Clause III.15. maps to row 4, not row 3.
                    i = 4
            End Select
            Return (MyDec(objGridViewPD_LW.GetRowCellValue(i, sSpalte)))

        ElseIf sRisiko = "ST" Then
            Select Case sZiffer
                Case "III.12."
                    i = 0
                Case "III.17."
                    i = 1
            End Select
            Return (MyDec(objGridViewPD_ST.GetRowCellValue(i, sSpalte)))

        Else
            ' Here is no Code
        End If

    End Function

    ''' <summary>
    ''' Any committed row change in one of the three grids refreshes the totals.
    ''' </summary>
    Private Sub objGridViewPD_RowUpdated(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles objGridViewPD_F.RowUpdated, objGridViewPD_LW.RowUpdated, objGridViewPD_ST.RowUpdated

        BerechnungBeitraegePauschaldeklartionen()

    End Sub

    ''' <summary>
    ''' Runs while an increase is being edited. It rounds the input half away from zero and treats
    ''' negatives as 0. A positive value is capped at cMaximal when that cell is filled. The capped
    ''' amount is then written as the cell's value and as cErhoehung. cBeitrag is set to amount
    ''' times rate divided by 1000.
    ''' </summary>
    Private Sub objGridViewPD_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles objGridViewPD_F.ValidatingEditor, objGridViewPD_LW.ValidatingEditor, objGridViewPD_ST.ValidatingEditor

        Dim oDV As GridView = sender
        Dim Value As String = ""

        If IsDBNull(e.Value) = False Then
            Value = e.Value
        End If

        Dim Wert, Beitragssatz, BeitragsSatzMaximal As Double

        ' For example, "12345,6" becomes 12346. If cMaximal is "10.000 €", the value is capped at
        ' 10000, and with a rate of "2,00 ‰" the contribution is 10000 × 2 / 1000, shown as "20,00
        ' €".
        Wert = Math.Round(MyDec(Value), 0, MidpointRounding.AwayFromZero)

        If Wert < 0 Then
            Wert = 0
        End If

        If Wert > 0 And Value <> "" Then

            If oDV.GetFocusedRowCellValue("cMaximal") = "" Then
                ' Hier ist keine Begrenzung laut Tarif
            Else
                BeitragsSatzMaximal = MyDec(oDV.GetFocusedRowCellValue("cMaximal"))

                If Wert > BeitragsSatzMaximal Then

                    Wert = BeitragsSatzMaximal

                End If

            End If

            e.Value = Format(Wert, "#,##0 €")
            oDV.SetFocusedRowCellValue("cErhoehung", Format(Wert, "#,##0 €"))

            Beitragssatz = 0

            ' The rate cell holds text such as "2,00 ‰". Only the "‰" is removed before the check,
            ' and a non-numeric or empty rate leaves the rate at 0, so the contribution becomes 0.
            If IsNumeric(Replace(oDV.GetFocusedRowCellValue("cBeitragssatz"), "‰", "")) Then
                Beitragssatz = MyDec(Replace(oDV.GetFocusedRowCellValue("cBeitragssatz"), "‰", ""))
            End If

            oDV.SetFocusedRowCellValue("cBeitrag", Format(Wert * Beitragssatz / 1000, "#,##0.00 €"))

        Else

            ' A zero, negative or empty input clears both the increase and the contribution, so
            ' that row no longer adds to the total.
            e.Value = ""
            oDV.SetFocusedRowCellValue("cErhoehung", "")
            oDV.SetFocusedRowCellValue("cBeitrag", "")

        End If

        BerechnungBeitraegePauschaldeklartionen()

    End Sub

    ''' <summary>
    ''' Clears the increase and contribution cells in all three grids only if the user confirms.
    ''' Sorting is cleared first so the loops run over the rows in data order. The totals are
    ''' recomputed in either case.
    ''' </summary>
    Private Sub cmdPDReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDReset1.Click

        If RentadorMsgBox("Möchten Sie tatsächliche sämtliche erfassten Erhöhungswerte für die Pauschaldeklaration entfernen?", MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then

            objGridViewPD_F.ClearSorting()
            Dim i, j, k As Int16, loopTo As Int16
            loopTo = CInt(objGridViewPD_F.RowCount)
            For i = 0 To loopTo
                objGridViewPD_F.SetRowCellValue(i, "cErhoehung", "")
                objGridViewPD_F.SetRowCellValue(i, "cBeitrag", "")
            Next

            objGridViewPD_LW.ClearSorting()
            Dim loopTo1 As Int16
            loopTo1 = CInt(objGridViewPD_LW.RowCount)
            For j = 0 To loopTo1
                objGridViewPD_LW.SetRowCellValue(j, "cErhoehung", "")
                objGridViewPD_LW.SetRowCellValue(j, "cBeitrag", "")
            Next

            objGridViewPD_ST.ClearSorting()
            Dim loopTo2 As Int16
            loopTo2 = CInt(objGridViewPD_ST.RowCount)
            For k = 0 To loopTo2
                objGridViewPD_ST.SetRowCellValue(k, "cErhoehung", "")
                objGridViewPD_ST.SetRowCellValue(k, "cBeitrag", "")
            Next

        End If

        BerechnungBeitraegePauschaldeklartionen()

    End Sub

    ''' <summary>
    ''' Picks the grid from the selected tab and falls back to the F grid for any other index. Only
    ''' rows flagged bManuell may be deleted.
    ''' </summary>
    Private Sub cmdPDDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDDel1.Click

        Dim grid As DevExpress.XtraGrid.Views.Grid.GridView

        Select Case tabPD.SelectedTabPageIndex

            Case 0
                grid = objGridViewPD_F
            Case 1
                grid = objGridViewPD_LW
            Case 2
                grid = objGridViewPD_ST
            Case Else
                grid = objGridViewPD_F

        End Select

        Try

            ' If bManuell cannot be turned into a Boolean, for example when the cell is empty,
            ' CBool throws and the Catch shows the message about the older version instead.
            If CBool(grid.GetFocusedRowCellValue("bManuell")) Then

                grid.DeleteRow(grid.FocusedRowHandle)

            Else

                RentadorMsgBox(String.Format("Sie können nur manuell hinzugefügte Pauschaldeklarationen löschen.{0}Bitte markieren Sie die entsprechende Zeile!", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")

            End If


        Catch ex As Exception

            RentadorMsgBox(String.Format("Diese Antrag wurde mit einer ältern Version der Anwendung erstellt.{0}Sie können die mit einer ältern Version erfassten Pauschaldeklarationen leider nicht einzeln löschen.{0}Bitte erfassen Sie die Pauschaldeklarationen neu!", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")

        End Try

    End Sub


#End Region

End Class

' Loads repeated XML child elements into two separate lists of ucBetriebsart rows, each inside its
' own group box, and can turn the filled-in rows back into tab-separated text. Each load reuses
' the row that is last in the list for the first element, creates a new row for every further
' element, and then moves the add button and resizes the group box below the last row. The part
' also copies sixteen numeric values to a shared dialog and back, totals nine of them into
' curCalc_GG_VSU3, raises a reload event, and declares the delegate types for the control's
' events.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Xml


Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised only through ReloadTarifBS here; its handler type, declared further down, takes no
    ''' arguments.
    ''' </summary>
    Public Event HatToReloadTarifBS As HatToReloadTarifBSEventHandler

    ''' <summary>
    ''' Preconditions: sBasenode must select an existing node, every child of that node must be an
    ''' element, and each child must have the four child elements read below. The building list must
    ''' already hold at least one row, because the first child is written into the row at index
    ''' AnzBetriebsartenInnerhalb - 1.
    ''' </summary>
    Private Sub LoadXMLBetriebeImGebäude(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oNode As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim i As Int16 = Nothing
        ' i counts the children so that only the second and later ones create new rows.
        i = 0
        For Each oElem As XmlElement In oNode.ChildNodes()
            i += 1
            If i > 1 Then
                Dim objBetriebsart As New ucBetriebsart
                With objBetriebsart
                    .Left = marrBetriebsartenInnerhalb(0).Left
                    ' The new row is placed 8 pixels below the current last row and lined up with
                    ' the Left of the first row.
                    .Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Height + 8
                    ' LfdNummer is set before the count is raised, so it equals the index the row
                    ' will get. With one existing row, the new row gets LfdNummer 1 and is stored
                    ' at index 1.
                    .LfdNummer = AnzBetriebsartenInnerhalb
                    .ShowCaptionLine = False
                    .ShowAnteil = False
                End With
                AnzBetriebsartenInnerhalb += 1
                ' ReDim to the count keeps one spare slot past the last row. With a count of 2,
                ' the indices run from 0 to 2 and rows sit at 0 and 1.
                ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
                marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1) = objBetriebsart
                grp05bBesGefahrenFeuer.Controls.Add(objBetriebsart)
                objBetriebsart.Visible = True
                ' Both lists share one BetriebsartChanged handler, but each list has its own
                ' DoDelete handler.
                AddHandler objBetriebsart.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
                AddHandler objBetriebsart.DoDelete, AddressOf objListeBetriebsartInnerhalb_DoDelete
            End If


            ' Betriebsart
            With marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1)
                ' The field values are assigned as raw XML text through EditValue, so any
                ' conversion is left to the editors.
                .cmbBetriebsart.EditValue = oElem.Item("Betriebsart").InnerText
                ' bauliche Trennung
                .txtTrennung.EditValue = oElem.Item("Bauliche_Trennung").InnerText
                ' AFKlasse
                .txtAFKlasse.EditValue = oElem.Item("Gefahrenkategorie").InnerText
                ' Zuschlag
                .perZuschlag.EditValue = oElem.Item("Individueller_Zuschlag").InnerText
            End With

        Next
        ' With two or more rows, this moves the last row to 6 pixels below the one before it,
        ' while rows are added with an 8 pixel gap. With a row at Top 100 and Height 60, the next
        ' row is added at 168 and then moved to 166.
        If AnzBetriebsartenInnerhalb > 1 Then marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 2).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 2).Height + 6


        ' The add button goes 6 pixels below the last row, and the group box ends 40 pixels below
        ' the button's top. With a last row at Top 166 and Height 60, the button is at 232 and the
        ' box is 272 high.
        cmdAddBetriebsartInnerhalb.Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Height + 6
        grp05bBesGefahrenFeuer.Height = cmdAddBetriebsartInnerhalb.Top + 40

    End Sub
    ''' <summary>
    ''' Works the same way as the building-list loader, but for the neighbourhood list, its group
    ''' box and its add button. At least one neighbourhood row must already exist.
    ''' </summary>
    Private Sub LoadXMLBetriebeInUmgebung(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim oNode As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim i As Int16 = Nothing
        i = 0
        For Each oElem As XmlElement In oNode.ChildNodes()
            i += 1
            If i > 1 Then
                Dim objBetriebsart As New ucBetriebsart
                With objBetriebsart
                    .Left = marrBetriebsartenNachbarschaft(0).Left
                    ' The new row is stacked 8 pixels under the current last neighbourhood row.
                    .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 8
                    .LfdNummer = AnzBetriebsartenNachbarschaft
                    .ShowCaptionLine = False
                    .ShowAnteil = False
                End With
                AnzBetriebsartenNachbarschaft += 1
                ' The array again keeps one spare slot past the count.
                ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
                marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1) = objBetriebsart
                grp05cBesGefahrenFeuer.Controls.Add(objBetriebsart)
                objBetriebsart.Visible = True
                AddHandler objBetriebsart.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
                ' The delete handler is specific to the neighbourhood list, so a delete request
                ' affects only this list.
                AddHandler objBetriebsart.DoDelete, AddressOf objListeBetriebsartNachbarschaft_DoDelete
            End If


            ' Betriebsart
            With marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1)
                .cmbBetriebsart.EditValue = oElem.Item("Betriebsart").InnerText
                ' bauliche Trennung
                .txtTrennung.EditValue = oElem.Item("Bauliche_Trennung").InnerText
                ' AFKlasse
                .txtAFKlasse.EditValue = oElem.Item("Gefahrenkategorie").InnerText
                ' Zuschlag
                .perZuschlag.EditValue = oElem.Item("Individueller_Zuschlag").InnerText
            End With

        Next
        ' With two or more neighbouring rows, the last one is pulled up to a 6 pixel
        ' gap as in the building list.
        If AnzBetriebsartenNachbarschaft > 1 Then marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Height + 6


        ' The button and group-box layout match the building list, with 6 pixels below the last
        ' row and 40 pixels of box below the button.
        cmdAddBetriebsartUmgebung.Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 6
        grp05cBesGefahrenFeuer.Height = cmdAddBetriebsartUmgebung.Top + 40

    End Sub

    ''' <summary>
    ''' Rows whose DatensatzErfasst is false are skipped. Each row that is kept adds a line feed
    ''' followed by its block, and the result is "" when no row qualifies.
    ''' </summary>
    Public Function GetBetriebeImGebäude() As String
        Dim sRet As String = ""
        For X_Idx As Int16 = 0 To AnzBetriebsartenInnerhalb - 1
            Dim sRetLocal As String = ""
            With marrBetriebsartenInnerhalb(X_Idx)
                If .DatensatzErfasst Then
                    ' Each line is a tab, the label, two tabs, the displayed Text (not EditValue)
                    ' and a line feed.
                    sRetLocal &= String.Format("{1}Betriebsart:{1}{1}{0}{2}", .cmbBetriebsart.Text, vbTab, vbLf)
                    sRetLocal &= String.Format("{1}Bauliche Trennung:{1}{1}{0}{2}", .txtTrennung.Text, vbTab, vbLf)
                    sRetLocal &= String.Format("{1}Gefahrenkategorie:{1}{1}{0}{2}", .txtAFKlasse.Text, vbTab, vbLf)
                    ' The surcharge line is left out when its text is empty; otherwise a percent
                    ' sign is appended. A Text of "5" gives a tab, the label, two tabs, "5%" and a
                    ' line feed.
                    If .perZuschlag.Text <> "" Then sRetLocal &= String.Format("{1}Individueller Zuschlag:{1}{1}{0}%{2}", .perZuschlag.Text, vbTab, vbLf)
                End If
            End With
            If sRetLocal <> "" Then sRet &= vbLf & sRetLocal
        Next X_Idx
        Return sRet
    End Function
    ''' <summary>
    ''' Formats the neighbourhood rows in the same layout as GetBetriebeImGebäude.
    ''' </summary>
    Public Function GetBetriebeInUmgebung() As String
        Dim sRet As String = ""
        For X_Idx As Int16 = 0 To AnzBetriebsartenNachbarschaft - 1
            Dim sRetLocal As String = ""
            With marrBetriebsartenNachbarschaft(X_Idx)
                If .DatensatzErfasst Then
                    sRetLocal &= String.Format("{1}Betriebsart:{1}{1}{0}{2}", .cmbBetriebsart.Text, vbTab, vbLf)
                    sRetLocal &= String.Format("{1}Bauliche Trennung:{1}{1}{0}{2}", .txtTrennung.Text, vbTab, vbLf)
                    sRetLocal &= String.Format("{1}Gefahrenkategorie:{1}{1}{0}{2}", .txtAFKlasse.Text, vbTab, vbLf)
                    If .perZuschlag.Text <> "" Then sRetLocal &= String.Format("{1}Individueller Zuschlag:{1}{1}{0}%{2}", .perZuschlag.Text, vbTab, vbLf)
                End If
            End With
            ' Rows that produce no text add nothing, so no blank lines are left behind.
            If sRetLocal <> "" Then sRet &= vbLf & sRetLocal
        Next
        Return sRet
    End Function


    ''' <summary>
    ''' Exposes the HatToReloadTarifBS event to callers outside the control; the reloading itself is
    ''' done by the subscribers.
    ''' </summary>
    Public Sub ReloadTarifBS()
        RaiseEvent HatToReloadTarifBS()

    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Dim oDlg As dlgJuwelierVorräte
        ' My.Forms returns the project's default instance, so the dialog is the same object each
        ' time this button is used.
        oDlg = My.Forms.dlgJuwelierVorräte
        ' Daten kopieren
        oDlg.curCalc_GG_VSU2_1.DecimalValue = Me.curCalc_GG_VSU2_1.DecimalValue
        ' All nine curCalc_GG_VSU2 values are copied in before the dialog opens, so it starts from
        ' the panel's current figures.
        oDlg.curCalc_GG_VSU2_2.DecimalValue = Me.curCalc_GG_VSU2_2.DecimalValue
        oDlg.curCalc_GG_VSU2_3.DecimalValue = Me.curCalc_GG_VSU2_3.DecimalValue
        oDlg.curCalc_GG_VSU2_4.DecimalValue = Me.curCalc_GG_VSU2_4.DecimalValue
        oDlg.curCalc_GG_VSU2_5.DecimalValue = Me.curCalc_GG_VSU2_5.DecimalValue
        oDlg.curCalc_GG_VSU2_6.DecimalValue = Me.curCalc_GG_VSU2_6.DecimalValue
        oDlg.curCalc_GG_VSU2_7.DecimalValue = Me.curCalc_GG_VSU2_7.DecimalValue
        oDlg.curCalc_GG_VSU2_8.DecimalValue = Me.curCalc_GG_VSU2_8.DecimalValue
        oDlg.curCalc_GG_VSU2_9.DecimalValue = Me.curCalc_GG_VSU2_9.DecimalValue

        ' GenNumericEdit2 to GenNumericEdit8 go to the dialog as well, but they are not part of
        ' the sum in CalcSumJuwelierVorräte.
        oDlg.GenNumericEdit8.DecimalValue = Me.GenNumericEdit8.DecimalValue
        oDlg.GenNumericEdit7.DecimalValue = Me.GenNumericEdit7.DecimalValue
        oDlg.GenNumericEdit6.DecimalValue = Me.GenNumericEdit6.DecimalValue
        oDlg.GenNumericEdit5.DecimalValue = Me.GenNumericEdit5.DecimalValue
        oDlg.GenNumericEdit4.DecimalValue = Me.GenNumericEdit4.DecimalValue
        oDlg.GenNumericEdit3.DecimalValue = Me.GenNumericEdit3.DecimalValue
        oDlg.GenNumericEdit2.DecimalValue = Me.GenNumericEdit2.DecimalValue
        ' ShowDialog blocks until the dialog closes, so DialogResult can be read right after it.
        oDlg.ShowDialog()
        ' Values come back only on OK, so cancelling leaves the panel unchanged and skips the
        ' recalculation.
        If oDlg.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Daten zurück kopieren
            Me.curCalc_GG_VSU2_1.DecimalValue = oDlg.curCalc_GG_VSU2_1.DecimalValue
            Me.curCalc_GG_VSU2_2.DecimalValue = oDlg.curCalc_GG_VSU2_2.DecimalValue
            Me.curCalc_GG_VSU2_3.DecimalValue = oDlg.curCalc_GG_VSU2_3.DecimalValue
            Me.curCalc_GG_VSU2_4.DecimalValue = oDlg.curCalc_GG_VSU2_4.DecimalValue
            Me.curCalc_GG_VSU2_5.DecimalValue = oDlg.curCalc_GG_VSU2_5.DecimalValue
            Me.curCalc_GG_VSU2_6.DecimalValue = oDlg.curCalc_GG_VSU2_6.DecimalValue
            Me.curCalc_GG_VSU2_7.DecimalValue = oDlg.curCalc_GG_VSU2_7.DecimalValue
            Me.curCalc_GG_VSU2_8.DecimalValue = oDlg.curCalc_GG_VSU2_8.DecimalValue
            Me.curCalc_GG_VSU2_9.DecimalValue = oDlg.curCalc_GG_VSU2_9.DecimalValue

            Me.GenNumericEdit8.DecimalValue = oDlg.GenNumericEdit8.DecimalValue
            Me.GenNumericEdit7.DecimalValue = oDlg.GenNumericEdit7.DecimalValue
            Me.GenNumericEdit6.DecimalValue = oDlg.GenNumericEdit6.DecimalValue
            Me.GenNumericEdit5.DecimalValue = oDlg.GenNumericEdit5.DecimalValue
            Me.GenNumericEdit4.DecimalValue = oDlg.GenNumericEdit4.DecimalValue
            Me.GenNumericEdit3.DecimalValue = oDlg.GenNumericEdit3.DecimalValue
            Me.GenNumericEdit2.DecimalValue = oDlg.GenNumericEdit2.DecimalValue

            ' The total is recalculated only after all sixteen values have been copied back.
            CalcSumJuwelierVorräte()

        End If
        ' This only clears the local variable; the default instance stays reachable through
        ' My.Forms.
        oDlg = Nothing
    End Sub

    ''' <summary>
    ''' Adds up the nine curCalc_GG_VSU2 values into curCalc_GG_VSU3, so values of 100, 200 and
    ''' seven zeros give 300.
    ''' </summary>
    Private Sub CalcSumJuwelierVorräte()
        curCalc_GG_VSU3.DecimalValue = curCalc_GG_VSU2_1.DecimalValue + curCalc_GG_VSU2_2.DecimalValue + curCalc_GG_VSU2_3.DecimalValue + curCalc_GG_VSU2_4.DecimalValue + curCalc_GG_VSU2_5.DecimalValue + curCalc_GG_VSU2_6.DecimalValue + curCalc_GG_VSU2_7.DecimalValue + curCalc_GG_VSU2_8.DecimalValue + curCalc_GG_VSU2_9.DecimalValue
        ' The change handler is called directly with Nothing for sender and e, so the new total
        ' goes through the same handling as an edited input.
        Me.eingaben_VSU_EditValueChanged(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' These delegates are the signatures for the control's events. Some pass nothing, some pass a
    ''' single Boolean, Decimal or String, and the rest follow the sender/EventArgs pattern.
    ''' </summary>
    Public Delegate Sub BUVSUChangedEventHandler()
    Public Delegate Sub BruchteilVSUChanged_EDEventHandler(ByVal yVSU As Decimal)
    Public Delegate Sub BruchteilVSUChanged_LWEventHandler(ByVal yVSU As Decimal)
    Public Delegate Sub BruchteilVSUChanged_STEventHandler(ByVal yVSU As Decimal)
    Public Delegate Sub CalculatedEventHandler()
    Public Delegate Sub CalculatedVertragsmindestbeitragEventHandler()
    Public Delegate Sub Calculated_EDEventHandler()
    Public Delegate Sub Calculated_FEEventHandler()
    Public Delegate Sub Calculated_LWEventHandler()
    Public Delegate Sub Calculated_STEventHandler()
    ''' <summary>
    ''' This signature matches the MouseWheel pattern, with MouseEventArgs carrying the wheel data.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    ''' <summary>
    ''' Used by the HatToReloadTarifBS event declared at the top of this part.
    ''' </summary>
    Public Delegate Sub HatToReloadTarifBSEventHandler()
    Public Delegate Sub RisikenChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' The Boolean passed with this signature is named bRisikoBUaktiv, so its handlers receive the
    ''' state as a parameter instead of reading it from the control.
    ''' </summary>
    Public Delegate Sub RisikoEDBUSelectedChangedEventHandler(ByVal bRisikoBUaktiv As Boolean)
    Public Delegate Sub RisikoEDSelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub RisikoElementarSelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub RisikoFEBUSelectedChangedEventHandler(ByVal bRisikoBUaktiv As Boolean)
    Public Delegate Sub RisikoFESelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub RisikoLWBUSelectedChangedEventHandler(ByVal bRisikoBUaktiv As Boolean)
    Public Delegate Sub RisikoLWSelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub RisikoSTBUSelectedChangedEventHandler(ByVal bRisikoBUaktiv As Boolean)
    Public Delegate Sub RisikoSTSelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub RiskoSparteSelectedChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' The Boolean passed to subscribers is named bSondernachlass.
    ''' </summary>
    Public Delegate Sub SondernachlassGewaehrtEventHandler(ByVal bSondernachlass As Boolean)
    Public Delegate Sub SonstigeVSUChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' The String passed to subscribers is named sMsg.
    ''' </summary>
    Public Delegate Sub StatusBarMsgEventHandler(ByVal sMsg As String)
    Public Delegate Sub StichtagsversicherungChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub VSUChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub WertzuschlagsklauselChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

End Class

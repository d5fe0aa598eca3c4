' Captures the data for a building rental-loss tariff and keeps two growing lists of
' fire-hazardous businesses, one inside the building and one in the surroundings, each as an array
' of ucBetriebsart rows whose slot 0 is a fixed mandatory row placed in the designer. Adding a row
' runs dlgFeuergefahrBetrieb, copies its answers into a new row control, appends it to the array
' and its group box, then stacks the rows, the add button and the group height again; deleting
' shifts later rows down and renumbers LfdNummer. After every add, delete or change,
' FeuergefährlicheBetriebe enables rows from the yes/no options, pushes the highest surcharge of
' both lists into TarifierungFE and recalculates. InitBetriebsart has to run before any other list
' member, because all of them read slot 0. Validation and the XML builders walk the same arrays up
' to their counts.
Partial Public Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Rating object for this panel; FeuergefährlicheBetriebe writes the combined highest surcharge
    ''' into it before ReloadTarifBS and Calc_FE run.
    ''' </summary>
    Public TarifierungFE As New clsGebäudeMVFE

    ''' <summary>
    ''' VB's And does not short-circuit, so every SetValidationError call below is evaluated even
    ''' after an earlier check has failed.
    ''' </summary>
    Public Function ValidateGebäudeverischerung(ByVal bAntragsprozess As Boolean) As Boolean
        Dim bIsValid As Boolean = True
        Dim i, iIndex As Int16


        bIsValid = bIsValid And SetValidationError(cmbHaftzeit.Text = "", cmbHaftzeit)
        bIsValid = bIsValid And SetValidationError(curJahresmietwert.Text = "", curJahresmietwert)

        ' The business checks apply only when capturing fire-hazardous businesses is enabled, and
        ' each row list is validated only when its option is on index 0 ("yes").
        If HatErfassungFeuergefBetriebe Then
            bIsValid = bIsValid And SetValidationError(optBetriebInnerhalb.SelectedIndex = -1, optBetriebInnerhalb)
            If optBetriebInnerhalb.SelectedIndex = 0 Then
                ' Only slots 0 to count-1 are walked; the array always has one slot more than the
                ' count because of how it is resized.
                For i = 0 To AnzBetriebsartenInnerhalb - 1
                    bIsValid = bIsValid And marrBetriebsartenInnerhalb(i).ValidateBetriebsart()
                Next
            End If
            bIsValid = bIsValid And SetValidationError(optBetriebUmgebung.SelectedIndex = -1, optBetriebUmgebung)
            If optBetriebUmgebung.SelectedIndex = 0 Then
                For iIndex = 0 To AnzBetriebsartenNachbarschaft - 1
                    bIsValid = bIsValid And marrBetriebsartenNachbarschaft(iIndex).ValidateBetriebsart()
                Next
            End If
        End If
        Return bIsValid
    End Function


    ''' <summary>
    ''' Removes the highlight once the field has text again; the late-bound sender.text and
    ''' backcolor access is wrapped in Try so a failure is silently ignored.
    ''' </summary>
    Private Sub UnHighlightAfterEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curJahresmietwert.EditValueChanged, cmbHaftzeit.EditValueChanged
        Try
            If sender.text <> "" Then sender.backcolor = Color.White
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Late-bound reset of a highlighted option group to a transparent background; any error from
    ''' the access is swallowed.
    ''' </summary>
    Private Sub UnHighlightAfterValidatedOptions(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            sender.BackColor = Color.Transparent
        Catch ex As Exception
        End Try
    End Sub

    ' #################################################################################

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    ''' <summary>
    ''' Forwards wheel events from the listed group boxes as ClassMouseWheel with Me as sender, so
    ''' the hosting container can scroll the whole panel.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp02VSe.MouseWheel, grp03BS.MouseWheel, grp04ZusGefahren.MouseWheel, grp08Beitragsermittlung.MouseWheel, grp05BesGefahren.MouseWheel, grp05cBesGefahrenFeuer.MouseWheel, grp05bBesGefahrenFeuer.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
        End Try
    End Sub

    ' ############################## Betriebsarten-Liste ##############################
    Private marrBetriebsartenInnerhalb() As ucBetriebsart
    ''' <summary>
    ''' Number of used slots in marrBetriebsartenInnerhalb; each used row's LfdNummer equals its
    ''' index.
    ''' </summary>
    Private _AnzBetriebsartenInnerhalb As Int16
    Private Property AnzBetriebsartenInnerhalb() As Int16
        Get
            Return _AnzBetriebsartenInnerhalb
        End Get
        Set(ByVal value As Int16)
            _AnzBetriebsartenInnerhalb = value
        End Set
    End Property
    ''' <summary>
    ''' Rows for businesses in the surroundings, kept under the same count and spare-slot rule as
    ''' the inside list.
    ''' </summary>
    Private marrBetriebsartenNachbarschaft() As ucBetriebsart
    Private _AnzBetriebsartenNachbarschaft As Int16
    Private Property AnzBetriebsartenNachbarschaft() As Int16
        Get
            Return _AnzBetriebsartenNachbarschaft
        End Get
        Set(ByVal value As Int16)
            _AnzBetriebsartenNachbarschaft = value
        End Set
    End Property

    ''' <summary>
    ''' Seeds both lists with the designer rows as mandatory slot 0 and count 1; AddBetriebsart*,
    ''' the delete handlers and FeuergefährlicheBetriebe all index slot 0 without a check.
    ''' </summary>
    Private Sub InitBetriebsart()
        AnzBetriebsartenInnerhalb = 1
        ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
        marrBetriebsartenInnerhalb(0) = objListeBetriebsartInnerhalb ' Pflicht-Betrieb
        objListeBetriebsartInnerhalb.LfdNummer = 0
        AnzBetriebsartenNachbarschaft = 1
        ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
        marrBetriebsartenNachbarschaft(0) = objListeBetriebsartUmgebung ' Pflicht-Betrieb
        objListeBetriebsartUmgebung.LfdNummer = 0
    End Sub

    Public Sub AddBetriebsartInnerhalb()
        ' While the mandatory first row is still empty, the add button edits that row instead of
        ' appending a new one.
        If marrBetriebsartenInnerhalb(0).DatensatzErfasst Then
            Dim tmpDialog As dlgFeuergefahrBetrieb
            tmpDialog = New dlgFeuergefahrBetrieb()
            tmpDialog.ShowDialog()
            ' On cancel the method leaves at once, so no row is added and FeuergefährlicheBetriebe
            ' is not run.
            If tmpDialog.DialogResult <> DialogResult.OK Then tmpDialog.Dispose() : Exit Sub
            ' A share over 50 percent adds no row; the dialog is closed and BetriebÜber50Prozent
            ' is raised for the host instead.
            If tmpDialog.optAnteil50Prozent.SelectedIndex = 0 Then
                tmpDialog.Dispose()
                RaiseEvent BetriebÜber50Prozent(Me)
                Exit Sub
            End If
            Dim tmpBetriebsart As New ucBetriebsart
            With tmpBetriebsart
                .Left = marrBetriebsartenInnerhalb(0).Left
                ' Provisional position; it is replaced further down once the row is in the array.
                .Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(0).Height + 8
                ' The current count becomes the new row's index after the append, and the delete
                ' handler gets this LfdNummer back as ObjektNummer.
                .LfdNummer = AnzBetriebsartenInnerhalb
                .ShowCaptionLine = False
            End With
            With tmpBetriebsart
                .cmbBetriebsart.Text = tmpDialog.cmbBetriebsart.Text
                If tmpDialog.optAnteil50Prozent.SelectedIndex = 0 Then
                    .txtAnteil.Text = "Ja"
                ElseIf tmpDialog.optAnteil50Prozent.SelectedIndex = 1 Then
                    .txtAnteil.Text = "Nein"
                Else
                    .txtAnteil.Text = ""
                End If
                If tmpDialog.optTrennwand.SelectedIndex = 0 Then
                    .txtTrennung.Text = "Ja"
                ElseIf tmpDialog.optTrennwand.SelectedIndex = 1 Then
                    .txtTrennung.Text = "Nein"
                Else
                    .txtTrennung.Text = ""
                End If
                .txtAFKlasse.Text = tmpDialog.Risiko
                .perZuschlag.DecimalValue = tmpDialog.ZuschlagAnzeige
                .BANR = tmpDialog.BANR
                ' Example: count 2 becomes 3, ReDim Preserve(3) gives 4 slots, and the new row
                ' goes into index 2.
                AnzBetriebsartenInnerhalb += 1
                ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
                marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1) = tmpBetriebsart
                grp05bBesGefahrenFeuer.Controls.Add(tmpBetriebsart)
                .Visible = True
                ' Added rows are wired to the same handlers as the designer row, so their delete
                ' requests go through the shifting logic of objListeBetriebsartInnerhalb_DoDelete.
                AddHandler tmpBetriebsart.BetriebsartChanged, AddressOf Me.objListeBetriebsart_BetriebsartChanged
                AddHandler tmpBetriebsart.DoDelete, AddressOf Me.objListeBetriebsartInnerhalb_DoDelete
                tmpDialog.Dispose()
                tmpDialog = Nothing
                ' Stacks the new row 6 px below the previous one; for example a previous Top of 89
                ' and Height of 40 give 135.
                marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 2).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 2).Height + 6
                ' Moves the add button 6 px below the last row and grows the group so that the
                ' button stays visible with 40 px from its top.
                cmdAddBetriebsartInnerhalb.Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Height + 6
                grp05bBesGefahrenFeuer.Height = cmdAddBetriebsartInnerhalb.Top + 40
            End With
        Else
            marrBetriebsartenInnerhalb(0).DatensatzBearbeiten()
        End If

        ' Runs after both an append and an edit of the first row, so enabling and the surcharge
        ' always reflect the current rows.
        FeuergefährlicheBetriebe()
        cmdAddBetriebsartInnerhalb.Focus()
    End Sub

    ''' <summary>
    ''' ObjektNummer is the LfdNummer of the row asking for deletion, which equals its array index.
    ''' </summary>
    Private Sub objListeBetriebsartInnerhalb_DoDelete(ByVal ObjektNummer As Int16) Handles objListeBetriebsartInnerhalb.DoDelete
        Dim i, iIndex As Int16
        ' With more than one row the chosen row is removed and later rows move up; the last
        ' remaining row is never removed, only cleared.
        If AnzBetriebsartenInnerhalb > 1 Then
            Dim objEntfernt As ucBetriebsart = marrBetriebsartenInnerhalb(ObjektNummer)
            grp05bBesGefahrenFeuer.Controls.Remove(objEntfernt)
            RemoveHandler objEntfernt.BetriebsartChanged, AddressOf Me.objListeBetriebsart_BetriebsartChanged
            RemoveHandler objEntfernt.DoDelete, AddressOf Me.objListeBetriebsartInnerhalb_DoDelete
            ' BeginInvoke postpones Dispose until the message loop runs again, so the row is not
            ' disposed while its own DoDelete event is still running.
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf objEntfernt.Dispose))
            ' Example: count 3 and row 0 deleted: slots 1 and 2 move to 0 and 1 and get LfdNummer
            ' 0 and 1, slot 2 is cleared and the count drops to 2.
            For i = ObjektNummer + 1 To AnzBetriebsartenInnerhalb - 1
                marrBetriebsartenInnerhalb(i - 1) = marrBetriebsartenInnerhalb(i)
                marrBetriebsartenInnerhalb(i - 1).LfdNummer = i - 1
            Next
            marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1) = Nothing
            AnzBetriebsartenInnerhalb -= 1
            ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
        Else
            ' With a single row left it is reset and given a prompt text, so slot 0 always holds a
            ' row.
            marrBetriebsartenInnerhalb(0).ResetValues()
            marrBetriebsartenInnerhalb(0).cmbBetriebsart.Text = "Bitte erfassen Sie die Betriebe innerhalb des Gebäudes"
        End If
        ' If row 0 was deleted, an added row is now first; it gets the caption line and the fixed
        ' Top of 89, and the others are stacked below it.
        marrBetriebsartenInnerhalb(0).ShowCaptionLine = True
        marrBetriebsartenInnerhalb(0).Top = 89
        For iIndex = 1 To AnzBetriebsartenInnerhalb - 1
            marrBetriebsartenInnerhalb(iIndex).Top = marrBetriebsartenInnerhalb(iIndex - 1).Top + marrBetriebsartenInnerhalb(iIndex - 1).Height + 6
        Next
        ' The add button and group height follow the new last row, as in AddBetriebsartInnerhalb.
        cmdAddBetriebsartInnerhalb.Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Height + 6
        grp05bBesGefahrenFeuer.Height = cmdAddBetriebsartInnerhalb.Top + 40
        FeuergefährlicheBetriebe()
    End Sub

    ''' <summary>
    ''' Same shift, renumber and relayout steps as the inside list, applied to the surroundings list
    ''' in grp05cBesGefahrenFeuer.
    ''' </summary>
    Private Sub objListeBetriebsartNachbarschaft_DoDelete(ByVal ObjektNummer As Int16) Handles objListeBetriebsartUmgebung.DoDelete
        Dim i, iIndex As Int16
        If AnzBetriebsartenNachbarschaft > 1 Then
            Dim objEntfernt As ucBetriebsart = marrBetriebsartenNachbarschaft(ObjektNummer)
            grp05cBesGefahrenFeuer.Controls.Remove(objEntfernt)
            RemoveHandler objEntfernt.BetriebsartChanged, AddressOf Me.objListeBetriebsart_BetriebsartChanged
            RemoveHandler objEntfernt.DoDelete, AddressOf Me.objListeBetriebsartNachbarschaft_DoDelete
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf objEntfernt.Dispose))
            For i = ObjektNummer + 1 To AnzBetriebsartenNachbarschaft - 1
                marrBetriebsartenNachbarschaft(i - 1) = marrBetriebsartenNachbarschaft(i)
                marrBetriebsartenNachbarschaft(i - 1).LfdNummer = i - 1
            Next
            marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1) = Nothing
            AnzBetriebsartenNachbarschaft -= 1
            ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
        Else
            marrBetriebsartenNachbarschaft(0).ResetValues()
            marrBetriebsartenNachbarschaft(0).cmbBetriebsart.Text = "Bitte erfassen Sie die Betriebe in der Umgebung"
        End If
        marrBetriebsartenNachbarschaft(0).ShowCaptionLine = True
        marrBetriebsartenNachbarschaft(0).Top = 89
        For iIndex = 1 To AnzBetriebsartenNachbarschaft - 1
            marrBetriebsartenNachbarschaft(iIndex).Top = marrBetriebsartenNachbarschaft(iIndex - 1).Top + marrBetriebsartenNachbarschaft(iIndex - 1).Height + 6
        Next
        cmdAddBetriebsartUmgebung.Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 6
        grp05cBesGefahrenFeuer.Height = cmdAddBetriebsartUmgebung.Top + 40
        FeuergefährlicheBetriebe()
    End Sub

    ''' <summary>
    ''' Returns the BANR of the last inside row whose share is "Ja", since later matches overwrite
    ''' earlier ones, or "" when no row is marked.
    ''' </summary>
    Private Function GetBANRVorrang() As String
        Dim strBANR As String = ""
        Dim i As Int16
        Dim objBetriebsart As ucBetriebsart

        For i = 0 To AnzBetriebsartenInnerhalb - 1
            objBetriebsart = marrBetriebsartenInnerhalb(i)
            If objBetriebsart.txtAnteil.Text = "Ja" Then strBANR = objBetriebsart.BANR
            objBetriebsart = Nothing
        Next
        Return strBANR
    End Function

    ''' <summary>
    ''' Same flow as AddBetriebsartInnerhalb, but the dialog and the new row hide the share
    ''' question, so there is no over-50-percent branch.
    ''' </summary>
    Public Sub AddBetriebsartNachbarschaft()
        If marrBetriebsartenNachbarschaft(0).DatensatzErfasst Then
            Dim tmpDialog As dlgFeuergefahrBetrieb

            tmpDialog = New dlgFeuergefahrBetrieb()
            tmpDialog.ShowAnteil = False
            tmpDialog.ShowDialog()
            ' Cancelling leaves the list and the calculation unchanged.
            If tmpDialog.DialogResult <> DialogResult.OK Then tmpDialog.Dispose() : Exit Sub
            Dim tmpBetriebsart As New ucBetriebsart
            With tmpBetriebsart
                .Left = marrBetriebsartenNachbarschaft(0).Left
                .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(0).Height + 8
                .LfdNummer = AnzBetriebsartenNachbarschaft
                .ShowCaptionLine = False
                .ShowAnteil = False
            End With
            With tmpBetriebsart
                .cmbBetriebsart.Text = tmpDialog.cmbBetriebsart.Text
                If tmpDialog.optTrennwand.SelectedIndex = 0 Then
                    .txtTrennung.Text = "Ja"
                ElseIf tmpDialog.optTrennwand.SelectedIndex = 1 Then
                    .txtTrennung.Text = "Nein"
                Else
                    .txtTrennung.Text = ""
                End If
                .txtAFKlasse.Text = tmpDialog.Risiko
                .perZuschlag.DecimalValue = tmpDialog.ZuschlagAnzeige
                .BANR = tmpDialog.BANR
                ' Example: count 1 becomes 2, the array grows to 3 slots and the new row lands at
                ' index 1, right under the mandatory row.
                AnzBetriebsartenNachbarschaft += 1
                ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
                marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1) = tmpBetriebsart
                grp05cBesGefahrenFeuer.Controls.Add(tmpBetriebsart)
                .Visible = True
                AddHandler tmpBetriebsart.BetriebsartChanged, AddressOf Me.objListeBetriebsart_BetriebsartChanged
                AddHandler tmpBetriebsart.DoDelete, AddressOf Me.objListeBetriebsartNachbarschaft_DoDelete
                tmpDialog.Dispose()
                tmpDialog = Nothing
                marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Height + 6
                cmdAddBetriebsartUmgebung.Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 6
                grp05cBesGefahrenFeuer.Height = cmdAddBetriebsartUmgebung.Top + 40
            End With
        Else
            marrBetriebsartenNachbarschaft(0).DatensatzBearbeiten()
        End If

        FeuergefährlicheBetriebe()
        cmdAddBetriebsartUmgebung.Focus()
    End Sub

    Private Sub DeleteBetriebsart()
    End Sub
    Private Sub ResetBetriebsarten()
    End Sub

    Private Sub cmdAddBetriebsart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddBetriebsartInnerhalb.Click
        AddBetriebsartInnerhalb()
    End Sub
    Private Sub cmdAddBetriebsartUmgebung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddBetriebsartUmgebung.Click
        AddBetriebsartNachbarschaft()
    End Sub

    ''' <summary>
    ''' This handler is also attached by AddHandler to every added row of both lists, so the sender
    ''' can come from either list.
    ''' </summary>
    Private Sub objListeBetriebsart_BetriebsartChanged(ByVal sender As ucBetriebsart) Handles objListeBetriebsartInnerhalb.BetriebsartChanged, objListeBetriebsartUmgebung.BetriebsartChanged
        Dim iCount As Int16
        ' A "Ja" share from any sender clears the inside list back to its mandatory row, then
        ' notifies the host.
        If sender.txtAnteil.Text = "Ja" Then         ' --->>>  Anteil > 50 Prozent  -->> Alle Zeilen bis auf die erste werden gelöscht
            For iCount = 1 To AnzBetriebsartenInnerhalb - 1
                grp05bBesGefahrenFeuer.Controls.Remove(marrBetriebsartenInnerhalb(iCount))
            Next
            AnzBetriebsartenInnerhalb = 1
            ' ReDim Preserve(1) keeps slot 0 and drops the references to the removed rows; slot 0
            ' is then reset.
            ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
            marrBetriebsartenInnerhalb(0).ResetValues()
            cmdAddBetriebsartInnerhalb.Top = marrBetriebsartenInnerhalb(0).Top + marrBetriebsartenInnerhalb(0).Height + 6
            grp05bBesGefahrenFeuer.Height = cmdAddBetriebsartInnerhalb.Top + 40
            FeuergefährlicheBetriebe()
            RaiseEvent BetriebÜber50Prozent(Me)
        Else
            FeuergefährlicheBetriebe()
        End If
    End Sub
    ''' <summary>
    ''' True as soon as any inside row needs an inquiry or carries a surcharge above 0; rows in the
    ''' surroundings are not checked.
    ''' </summary>
    Public ReadOnly Property ZuschlagFuerBesFeuerGefBetrErforderlich() As Boolean
        Get
            Dim bolResult As Boolean
            Dim iCount As Int16
            bolResult = False
            For iCount = 0 To AnzBetriebsartenInnerhalb - 1
                bolResult = bolResult Or marrBetriebsartenInnerhalb(iCount).FEAnfrageOderVerbot
                bolResult = bolResult Or marrBetriebsartenInnerhalb(iCount).Zuschlag > 0
            Next
            Return bolResult
        End Get
    End Property
    ''' <summary>
    ''' Highest surcharge among inside rows only. decResult starts at 0, so surcharges of 5 and 12.5
    ''' give 12.5 and an all-negative list gives 0.
    ''' </summary>
    Public ReadOnly Property BSFeuergefährlicherBetrieb() As Decimal
        Get
            Dim decResult As Decimal
            Dim iCount As Int16
            For iCount = 0 To AnzBetriebsartenInnerhalb - 1
                decResult = Max(marrBetriebsartenInnerhalb(iCount).Zuschlag, decResult)
            Next
            Return decResult
        End Get
    End Property

    Private Function Max(ByVal n1 As Decimal, ByVal n2 As Decimal) As Decimal
        If n1 > n2 Then Return n1 Else Return n2
    End Function
    ''' <summary>
    ''' Central refresh after any list change: toggles rows and add buttons from the options, sets
    ''' the rating surcharge, then recalculates.
    ''' </summary>
    Private Sub FeuergefährlicheBetriebe()
        Dim deczuschlag As Decimal
        Dim i, iI As Int16
        Dim bolEn As Boolean

        ' Index 0 of the option means "yes"; with any other choice, including none (-1), the rows
        ' and the add button are disabled.
        bolEn = (optBetriebInnerhalb.SelectedIndex = 0)
        For i = 0 To AnzBetriebsartenInnerhalb - 1
            marrBetriebsartenInnerhalb(i).Enabled = bolEn
            ' The maximum runs over both lists, unlike BSFeuergefährlicherBetrieb: inside 10 and
            ' surroundings 15 give 15.
            deczuschlag = Max(deczuschlag, marrBetriebsartenInnerhalb(i).Zuschlag)
        Next
        cmdAddBetriebsartInnerhalb.Enabled = bolEn

        bolEn = (optBetriebUmgebung.SelectedIndex = 0)
        For iI = 0 To AnzBetriebsartenNachbarschaft - 1
            marrBetriebsartenNachbarschaft(iI).Enabled = bolEn
            deczuschlag = Max(deczuschlag, marrBetriebsartenNachbarschaft(iI).Zuschlag)
        Next
        cmdAddBetriebsartUmgebung.Enabled = bolEn

        TarifierungFE.ZuschlagssatzFeuergefährlicherBetrieb = deczuschlag
        perSN_FE.Enabled = chkCalc_F.Checked
        perRZ_FE.Enabled = chkCalc_F.Checked

        ' Separate Try blocks let Calc_FE still run when ReloadTarifBS fails; errors go only to
        ' the debug output.
        Try
            ReloadTarifBS()
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
        Try
            Calc_FE()
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub
    ' ######################

    Private Function GetXMLBetriebeImGebäude() As String
        ' Builds one Betriebe element per inside row with child elements in a fixed order and one
        ' row per line, without a surrounding root element.
        Dim i As Int16
        Dim strResult, strPart As String
        Dim objBetriebsart As ucBetriebsart
        strResult = ""
        For i = 0 To AnzBetriebsartenInnerhalb - 1
            strPart = ""
            objBetriebsart = marrBetriebsartenInnerhalb(i)
            ' Field values go through ParseAttributeValue, while BANR and the inquiry flag are
            ' written as they are.
            strPart &= String.Format("<{0}>{1}</{0}>", "Betriebsart", ParseAttributeValue(objBetriebsart.cmbBetriebsart.EditValue))
            strPart &= String.Format("<{0}>{1}</{0}>", "Anteil_über_50_Prozent", ParseAttributeValue(objBetriebsart.txtAnteil.EditValue))
            strPart &= String.Format("<{0}>{1}</{0}>", "Bauliche_Trennung", ParseAttributeValue(objBetriebsart.txtTrennung.EditValue))
            strPart &= String.Format("<{0}>{1}</{0}>", "Gefahrenkategorie", ParseAttributeValue(objBetriebsart.txtAFKlasse.EditValue))
            strPart &= String.Format("<{0}>{1}</{0}>", "Individueller_Zuschlag", ParseAttributeValue(objBetriebsart.perZuschlag.EditValue))
            strPart &= String.Format("<{0}>{1}</{0}>", "BANR", objBetriebsart.BANR)
            strPart &= String.Format("<{0}>{1}</{0}>", "Anfrage", objBetriebsart.FEAnfrageOderVerbot)
            objBetriebsart = Nothing
            ' strPart always holds the tag markup at this point, so every row produces an element,
            ' even an empty mandatory row.
            If strPart <> "" Then strResult &= String.Format("<{1}>{0}</{1}>", strPart, "Betriebe") & vbNewLine
        Next
        Return strResult
    End Function
    ''' <summary>
    ''' Same format as GetXMLBetriebeImGebäude for the surroundings rows, but without the
    ''' Anteil_über_50_Prozent element.
    ''' </summary>
    Private Function GetXMLBetriebeInUmgebung() As String
        Dim i As Int16
        Dim strResult, strPart As String
        Dim objBetriebsart As ucBetriebsart
        strResult = ""
        For i = 0 To AnzBetriebsartenNachbarschaft - 1
            strPart = ""
            objBetriebsart = marrBetriebsartenNachbarschaft(i)
            strPart &= String.Format("<{0}>{1}</{0}>", "Betriebsart", ParseAttributeValue(objBetriebsart.cmbBetriebsart.EditValue))
            strPart &= String.Format("<{0}>{1}</{0}>", "Bauliche_Trennung", ParseAttributeValue(objBetriebsart.txtTrennung.EditValue))
            strPart &= String.Format("<{0}>{1}</{0}>", "Gefahrenkategorie", ParseAttributeValue(objBetriebsart.txtAFKlasse.EditValue))
            strPart &= String.Format("<{0}>{1}</{0}>", "Individueller_Zuschlag", ParseAttributeValue(objBetriebsart.perZuschlag.EditValue))
            strPart &= String.Format("<{0}>{1}</{0}>", "BANR", objBetriebsart.BANR)
            strPart &= String.Format("<{0}>{1}</{0}>", "Anfrage", objBetriebsart.FEAnfrageOderVerbot)
            objBetriebsart = Nothing
            If strPart <> "" Then strResult &= String.Format("<{1}>{0}</{1}>", strPart, "Betriebe") & vbNewLine
        Next
        Return strResult
    End Function
End Class

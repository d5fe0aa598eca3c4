' Part of the application form that handles tab focus, mouse-wheel scrolling, enabling of options
' in the general questions panel, attachment and layout updates, and text for the fire section.
' Changes in this form's own controls are passed on to the commercial section (objSparteGewerbe)
' and the general questions panel (objAllgemeineFragen). Both read-only properties turn the
' commercial section's choices into tab-indented text blocks.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTab

Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

#Region "BtnClicks"

    Private Sub tabKalkulation_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabKalkulation.SelectedPageChanged
        Try
            ' Any exception is ignored, so a page change can never fail here, for example when no
            ' page is selected and the cast yields Nothing.
            CType(tabKalkulation.SelectedTabPage, Control).Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub objTabControlFragen_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles objTabControlFragen.SelectedPageChanged
        Try
            ' Same focus handling as the calculation tabs, with any failure ignored.
            CType(objTabControlFragen.SelectedTabPage, Control).Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One handler serves every listed panel and group. The sender's parent is used late-bound as
    ''' the tab page to scroll, and if it is not a tab page the exception is ignored.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles objGewerbeFragebogenGaststaetten.ClassMouseWheel, objSparteGewerbe.ClassMouseWheel, objSparteGlas.ClassMouseWheel, objAllgemeineFragen.ClassMouseWheel, objGewerbeFragebogenElem.ClassMouseWheel, objGewerbeHinweise.ClassMouseWheel,
                    grpRechenweg.MouseWheel, grpRechenwegBU.MouseWheel, grpRechenweg3.MouseWheel, objGewerbeFragebogenFE.ClassMouseWheel, objGewerbeFragebogenED.ClassMouseWheel
        Try
            Dim objXTab As XtraTabPage = sender.parent
            ' A positive Delta (wheel up) lowers Value, and the result is kept between 0 and
            ' Maximum. Example: Value 80 with Delta 120 gives 0. Value 500 with Delta -120 and
            ' Maximum 560 would give 620, so it becomes 560.
            If objXTab.VerticalScroll.Value < e.Delta Then
                objXTab.VerticalScroll.Value = 0
            ElseIf objXTab.VerticalScroll.Value - e.Delta > objXTab.VerticalScroll.Maximum Then
                objXTab.VerticalScroll.Value = objXTab.VerticalScroll.Maximum
            Else
                objXTab.VerticalScroll.Value -= e.Delta
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AktiviereKompenzBeitrag()
        ' Enabled when either section reports a special discount, except at application level 1.
        ' Or and And do not short-circuit, so both properties are always read.
        objAllgemeineFragen.KompetenztraegerBeitragMöglich = _
            (objSparteGewerbe.HatSondernachlass Or _
             objSparteGlas.HatSondernachlass) And _
             Not mdlGlobalConst.ApplicationLevel = 1
    End Sub

    Private Sub AktiviereKompenzAnnahme()

        ' Example: Annahmehinweis "Juwelierdeklaration" with an empty SicherungsanforderungED
        ' gives False. Any other non-empty note, or any security requirement, gives True unless
        ' the level is 1.
        objAllgemeineFragen.KompetenztraegerAnnahmeMöglich = _
            ((Annahmehinweis <> "" And _
            Annahmehinweis <> "Juwelierdeklaration") Or _
            SicherungsanforderungED <> "") And _
            Not mdlGlobalConst.ApplicationLevel = 1

    End Sub

    Private Sub objSparteHaftpflicht_FilialenClicked( _
                                ByVal bHatFilialen As Boolean)
        objAllgemeineFragen.FilialenMöglich = bHatFilialen
    End Sub

#End Region

#Region "Events"

    Private Sub txtRisikozone_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRisikozone.EditValueChanged

        ' Every change to the risk zone runs the same update as selecting the section.
        SparteGGgewaehlt()

    End Sub

#Region "Anlagen & Dokumente"

    Private Sub optDruckprozess_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optDruckprozess.SelectedIndexChanged

        ' Any earlier attachment confirmation is dropped before the attachments are set again.
        ' Index 0 and no selection (-1) switch them off, every later index switches them on.
        AnlagenOK = False
        SetAnlagen(optDruckprozess.SelectedIndex > 0)

    End Sub

    Private Sub objAnlagenauswahl_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objAnlagenauswahl.SizeChanged

        ' Keeps the sales panel directly below the attachment selection, with the standard group
        ' gap, whenever that selection changes height.
        objVertrieb.Top = objAnlagenauswahl.Top + objAnlagenauswahl.Height + globalLayout.ABSTAND_GRUPPEN

    End Sub

#End Region

    Private Sub objAllgemeineFragen_WertzuschlagChanged() Handles objAllgemeineFragen.WertzuschlagChanged

        ' The factor must be set before the notification, so that the recalculation uses the new
        ' value.
        objSparteGewerbe.VSU.WertzuschlagsFaktor = objAllgemeineFragen.WertzuschlagFaktor
        objSparteGewerbe.WertzuschlagChanged()

    End Sub

    Private Sub txtBANR_EditValueChanged(sender As Object, e As EventArgs) Handles txtBANR.EditValueChanged
        ' The raw EditValue is passed on unchecked and may be Nothing.
        objSparteGewerbe.BANR = txtBANR.EditValue
    End Sub


    ''' <summary>
    ''' strBetriebe starts empty, so the result equals strTexte. If the section is not selected,
    ''' "entfällt" is returned without a leading line feed. If fire is not selected, "entfällt" is
    ''' returned with one.
    ''' </summary>
    Public ReadOnly Property ListeFeuerGebäude() As String
        Get
            Dim strBetriebe As String = ""
            Dim strTexte As String = ""

            If chkCalc_GG.Checked Then

                If Not objSparteGewerbe.chkCalc_F.Checked Then
                    strTexte &= vbLf & vbTab & "entfällt" & vbLf
                ElseIf objSparteGewerbe.optBetriebInnerhalb.SelectedIndex = 1 Then
                    strTexte &= vbLf & vbTab & "keine Betriebe vorhanden" & vbLf
                ElseIf objSparteGewerbe.optBetriebInnerhalb.SelectedIndex = 2 Or _
                    objSparteGewerbe.optBetriebInnerhalb.SelectedIndex = -1 Then
                    strTexte &= vbLf & vbTab & "unbekannt" & vbLf
                Else
                    strTexte &= objSparteGewerbe.GetBetriebeImGebäude
                End If

            Else

                strTexte = vbTab & "entfällt" & vbLf

            End If
            strBetriebe &= strTexte

            Return strBetriebe
        End Get
    End Property

    ''' <summary>
    ''' Same rules as ListeFeuerGebäude, but using the choice for businesses in the surroundings.
    ''' </summary>
    Public ReadOnly Property ListeFeuerUmgebung() As String
        Get
            Dim strBetriebe As String = ""
            Dim strTexte As String = ""

            If chkCalc_GG.Checked Then

                If Not objSparteGewerbe.chkCalc_F.Checked Then
                    strTexte &= vbLf & vbTab & "entfällt" & vbLf
                ElseIf objSparteGewerbe.optBetriebUmgebung.SelectedIndex = 1 Then
                    strTexte &= vbLf & vbTab & "keine Betriebe vorhanden" & vbLf
                ElseIf objSparteGewerbe.optBetriebUmgebung.SelectedIndex = 2 Or _
                    objSparteGewerbe.optBetriebUmgebung.SelectedIndex = -1 Then
                    strTexte &= vbLf & vbTab & "unbekannt" & vbLf
                Else
                    strTexte &= objSparteGewerbe.GetBetriebeInUmgebung
                End If

            Else

                strTexte = vbTab & "entfällt" & vbLf

            End If
            strBetriebe &= strTexte

            Return strBetriebe
        End Get
    End Property

    Private Sub objSparteGewerbe_SizeChanged(sender As Object, e As EventArgs) Handles objSparteGewerbe.SizeChanged
        ' Debug.Print only writes output in debug builds.
        Debug.Print(objSparteGewerbe.Height)
    End Sub

#End Region

End Class

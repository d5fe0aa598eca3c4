' Holds one part of a user control used to enter group accident insurance for sports clubs. It
' declares the public delegates for the events the control raises and two small wrapper structures
' for detail controls. It also attaches help tooltips to info icons and checks two inputs: annual
' revenue and the end of the fiscal year. When the revenue field is validated, the control raises
' GeschäftsjahresendeChanged with the threshold flag from UmsatzGrenzeUeberschritten and the
' current fiscal-year text. The fiscal-year field must pass its Validating check before focus can
' leave it.
Imports System.ComponentModel

Partial Public Class panelGUVSportvereine
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub AnfragePflichtChangedEventHandler(ByVal bAnfragePflichtAntrag As Boolean)
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    ''' <summary>
    ''' Both parameters are typed Object, so handlers receive the threshold flag and the day-month
    ''' text without static types.
    ''' </summary>
    Public Delegate Sub GeschäftsjahresendeChangedEventHandler(ByVal bEingeschränkt As Object, ByVal sDatum As Object)
    ''' <summary>
    ''' A group is identified by a list index plus a group index within that list; the next two
    ''' delegates use the same pair.
    ''' </summary>
    Public Delegate Sub GruppeGelöschtEventHandler(ByVal iListe As Short, ByVal iGruppe As Short)
    Public Delegate Sub GruppeHinzugefügtEventHandler(ByVal iListe As Short, ByVal iGruppe As Short)
    Public Delegate Sub GruppennameChangedEventHandler(ByVal iListe As Short, ByVal iGruppe As Short, ByVal sName As String)
    Public Delegate Sub HinweisListeEventHandler()
    ''' <summary>
    ''' Reports a group's complete risk settings in one call: risk class, head counts, coverage
    ''' flags and the age range.
    ''' </summary>
    Public Delegate Sub RisikoChangedEventHandler(ByVal iListe As Short, ByVal iGruppe As Short, ByVal sRisikoklasse As String, ByVal iAnzPersonen As Short, ByVal iAnzPersonenGesamt As Short, ByVal bFreizeitschutz As Boolean, ByVal bTagegeld As Boolean, ByVal bBerufsunfall As Boolean, ByVal bGliedertaxe As Boolean, ByVal bDirektanspruch As Boolean, ByVal bAltersgruppe6570 As Boolean, ByVal iMinAlter As Short, ByVal iMaxAlter As Short)

    ''' <summary>
    ''' Each of these two structures wraps one reference to a detail control of its own type.
    ''' </summary>
    Private Structure stcListe
        Dim Objekt As ucDetailBetrieb
    End Structure

    Private Structure stcListe2
        Dim Objekt As ucDetailSportverein
    End Structure

    ''' <summary>
    ''' Sets the title and HTML-like body, with &lt;br&gt; line breaks, for each info icon.
    ''' </summary>
    Private Sub InitToolTipTexte()
        InitToolTipText(PictureBox1, "Versicherungsleistungen auf eigene Rechnung/fremde Rechnung; Direktansprüche", "Versicherung auf eigene Rechnung<br>Die Versicherung für eigene Rechnung (= Versicherungsleistungen erhält nicht die versicherte Person, sondern der Versicherungsnehmer) ist nur mit dem Einverständnis der versicherten Person möglich (§ 179 VVG). Eine von der versicherten Person unterzeichnete Zusatzerklärung ist erforderlich.<br><br>Versicherung auf fremde Rechnung<br>Die Rechte aus dem Versicherungsvertrag kann dann ausschließlich der Versicherungsnehmer wahrnehmen (siehe § 12 AUB). Er ist verpflichtet, die Leistungen an die versicherte Person bzw. den Bezugsberechtigten weiterzugeben.<br><br>Direktansprüche<br>Soll der versicherten Person ein direkter Anspruch gegenüber dem Versicherer eingeräumt werden, so muss dies vom Versicherungsnehmer schriftlich beantragt werden. Mit dieser besonderen Vereinbarung, die Gruppen-Unfallversicherungsverträge der Arbeitgeber für seine Arbeitnehmer als Versicherung für fremde Rechnung betreffen, wird der versicherten Person ein unmittelbarer Anspruch gegenüber dem Versicherer eingeräumt. Damit wird unter Berücksichtigung des Erlasses des Bundesministerium der Finanzen (BMF) vom 28.10. 2009 erreicht, dass zwar die Beiträge zu versteuern sind, die Leistungen aber grundsätzlich steuerfrei bleiben. Unberührt davon bleibt die Versteuerung von Rentenzahlungen mit ihrem Ertragsanteil. Soweit, wie bisher der Arbeitgeber für den Arbeitnehmer die Leistungen geltend machen soll, wäre dies über eine entsprechende Vollmachtserteilung des Arbeitnehmers möglich. Da der Arbeitnehmer i.d.R. die Unterlagen der Verträge, die der Arbeitgeber zu seinen Gunsten abgeschlossen hat, nicht kennt, muss er über diese Vereinbarung informiert werden, damit er in die Lage versetzt wird, seine Rechte geltend zu machen. Diese Informationspflicht wird dem Arbeitgeber auferlegt.<br><br>Zur Beachtung!<br>Gemäß Erlass des BMF vom 28.10. 2009 gilt nunmehr auch in den Fällen, in denen kein direkter Anspruch des Versicherten gegenüber dem Versicherer besteht, dass die an den Arbeitnehmer ausbezahlte Leistung steuerfrei ist. Allerdings sind in diesen Fällen die bis zum Leistungsfall entrichteten Beiträge nach zu versteuern.")
        InitToolTipText(PictureBox2, "Anspruch auf die Versicherungsleistung", "Sie haben mit uns eine Gruppen-Unfallversicherung zugunsten Ihrer Arbeitnehmer (Fremdversicherung) abgeschlossen.<br>Abweichend von Ziffer 13.1 Satz 1 AUB 2012 gilt Folgendes:<br>1. Ausschließlich die versicherte Person kann Leistungen aus der Unfallversicherung unmittelbar bei uns geltend machen. Ihre Zustimmung als Versicherungsnehmer ist hierfür nicht erforderlich. Wir leisten direkt an die versicherte Person.<br>2. Sie als Versicherungsnehmer informieren jede versicherte Person über den im Rahmen dieses Vertrages bestehenden Versicherungsschutz und über diese Vereinbarung.")
        InitToolTipText(PictureBox4, "Anspruch auf die Versicherungsleistung", "Sie haben mit uns eine Gruppen-Unfallversicherung gegen Unfälle abgeschlossen, die einem anderen zustoßen (Fremdversicherung). Abweichend von Ziffer 13.1 Satz 1 AUB 2012 gilt Folgendes:<br>1. Ausschließlich die versicherte Person kann Leistungen aus der Unfallversicherung unmittelbar bei uns geltend machen.<br>Ihre Zustimmung als Versicherungsnehmer ist hierfür nicht erforderlich. Wir leisten direkt an die versicherte Person.<br>2. Sie als Versicherungsnehmer informieren jede versicherte Person über den im Rahmen dieses Vertrages bestehenden Versicherungsschutz und über diese Vereinbarung.")
        InitToolTipText(PictureBox6, "Umsatzsumme", "Maßgebend ist die Umsatzsumme des Kunden innerhalb eines Geschäfts-/Kalenderjahres. " & "<br>" & "Unter Umsatz sind die Einnahmen aus Mitgliedsbeiträgen, Spenden, Sponsoring, Sammlungen, Zuschüssen, Einkünften aus steuerpflichtigen wirtschaftlichen Geschäftsbetrieben, Einkünften aus Vermietung und Verpachtung usw. zu verstehen. Die Umsatzsteuer ist bei der Ermittlung des Umsatzes nicht zu berücksichtigen.")
        InitToolTipText(PictureBox7, "Ende des Geschäftsjahres", "Aufgrund der Umsatzsumme ist der Abschluss von Mehrjahresverträgen nicht möglich.<br><br>Abweichende Hauptfälligkeit in Bezug auf das Ende des Geschäftsjahres. Geschäftsjahr ist der Zeitraum, für den die Unternehmung/der Verein (bzw. der Unternehmer (die Vereinigung) den Jahresabschluss erstellt.")
        ' Runs after the tooltip setup on purpose, because InitToolTipText makes PictureBox2
        ' visible whenever its text is non-empty. This line then narrows it to show only while the
        ' second option (index 1) of optGUB03_01 is selected.
        Me.PictureBox2.Visible = Me.optGUB03_01.SelectedIndex = 1
    End Sub

    Private Sub InitToolTipText(ByRef info As System.Windows.Forms.PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sImage As String

        sImage = ""

        ' An icon without help text is hidden rather than showing an empty tooltip.
        info.Visible = sText <> ""

        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sImage))
    End Sub

    ''' <summary>
    ''' Fires after the revenue value has been accepted, so listeners get the recomputed threshold
    ''' flag together with the unchanged fiscal-year text.
    ''' </summary>
    Private Sub curUmsatzsumme_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles curUmsatzsumme.Validated
        RaiseEvent GeschäftsjahresendeChanged(UmsatzGrenzeUeberschritten, Me.txtGeschäftsjahr.Text)
    End Sub


    ''' <summary>
    ''' True from exactly 5,000,000 upward. For example, 5000000 gives True and 4999999.99 gives
    ''' False.
    ''' </summary>
    Public ReadOnly Property UmsatzGrenzeUeberschritten() As Boolean
        Get
            Return Me.curUmsatzsumme.DecimalValue >= 5000000
        End Get
    End Property


    ''' <summary>
    ''' Expects the form DD.MM. with exactly six characters, for example "31.12.". Positions 0–1
    ''' hold the day, 2 a dot, 3–4 the month and 5 a dot.
    ''' </summary>
    Private Sub txtGeschäftsjahr_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtGeschäftsjahr.Validating

        Dim bOK As Boolean
        Dim sMonat As String
        Dim sTag As String
        Dim iMonat As Object
        Dim iTag As Object

        bOK = True

        ' A length other than six fails at once, so the Substring calls below never read past the
        ' end of the text.
        If Me.txtGeschäftsjahr.Text.Length = 0 Or Me.txtGeschäftsjahr.Text.Length <> 6 Then
            bOK = False
        End If

        If bOK Then
            sTag = Me.txtGeschäftsjahr.Text.Substring(0, 2)
            sMonat = Me.txtGeschäftsjahr.Text.Substring(3, 2)

            If Not IsNumeric(sTag) Then
                bOK = False
            End If

            If Not IsNumeric(sMonat) Then
                bOK = False
            End If

            ' The dot positions are checked even when a digit test has already failed; all checks
            ' only clear bOK, so the order does not change the result.
            If Me.txtGeschäftsjahr.Text.Substring(2, 1) <> "." Or Me.txtGeschäftsjahr.Text.Substring(5, 1) <> "." Then
                bOK = False
            End If

            If bOK Then
                iTag = CInt(sTag)
                iMonat = CInt(sMonat)

                ' The numeric range checks run only when both parts are digits and both dots are
                ' in place, because CInt needs numeric text.
                If (iMonat < 1 Or iMonat > 12) Then
                    bOK = False
                End If

                If (iTag < 1 Or iTag > 31) Then
                    bOK = False
                End If

                ' Months with 30 days reject day 31. For example, "31.04." fails, while "30.04."
                ' passes.
                If (iMonat = 4 Or iMonat = 6 Or iMonat = 9 Or iMonat = 11) And iTag = 31 Then
                    bOK = False
                End If

                ' February accepts days 1 to 28 only, so "29.02." is rejected like "30.02.".
                If (iMonat = 2 And iTag > 28) Then
                    bOK = False
                End If

            End If

        End If

        If Not bOK Then
            ' Setting e.Cancel keeps focus in the field and skips its Validated event until the
            ' user enters a valid date.
            RentadorMsgBox("Bitte erfassen Sie das Ende des Geschäftsjahres sechsstellig im Format TAG-TAG-PUNKT-MONAT-MONAT-PUNKT.", MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal, "")
            e.Cancel = True
        End If

    End Sub

    Private Sub txtGeschäftsjahr_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGeschäftsjahr.Validated

    End Sub
End Class

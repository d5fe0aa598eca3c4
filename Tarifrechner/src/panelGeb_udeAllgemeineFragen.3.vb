' Reacts to answers in the option groups of a building question panel. Some answers show an
' information message, and opt02_1 and opt05_1 raise AnlagenNotOK on every change so a subscriber
' can respond. Answers to opt02_2 and opt04_1 decide whether the second agreement field is shown
' and how tall the agreements group is. The message handlers exit while IsLoading is set, so
' loading stored answers shows no dialogs. The GebäudeAlterÜber50Jahre setter toggles the water
' question and its group, then re-runs that group's layout.
Imports Tarifrechner.mdlCommonFunction
Imports DevExpress.XtraEditors
Partial Public Class panelGebäudeAllgemeineFragen
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub AnlagenNotOKEventHandler()
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub LaufzeitEventHandler(ByVal bHatDauernachlass As Boolean, ByVal bLaufzeitBis12Monate As Boolean)
    Public Delegate Sub ZahlweiseEventHandler(ByVal iZW_Index As Short)

    ''' <summary>
    ''' Backing value of GebäudeAlterÜber50Jahre; only the property setter also updates the
    ''' dependent controls.
    ''' </summary>
    Private m_bGebäudeAlterÜber50Jahre As Boolean

#Region "opt02"
    Private Sub opt02_1_Validating(sender As Object, e As EventArgs) Handles opt02_1.SelectedIndexChanged
        If IsLoading Then Exit Sub

        ' Index 1 asks for a building condition report, but AnlagenNotOK below is raised for every
        ' index change, not just this one.
        If opt02_1.SelectedIndex = 1 Then
            RentadorMsgBox("Beachten Sie bitte, dass spätestens bei Antragstellung ein Gebäudezustandsbericht einzureichen ist!", _
                           MsgBoxStyle.Information, "Dialog Gewerbe Tarifrechner")
        End If

        RaiseEvent AnlagenNotOK()
    End Sub

    Private Sub opt02_2_Validating(sender As Object, e As EventArgs) Handles opt02_2.SelectedIndexChanged
        If IsLoading Then Exit Sub
        If opt02_2.SelectedIndex = 0 Then
            RentadorMsgBox("Für dieses Risiko besteht Anfragepflicht. Erfassen Sie bitte unter Registerkarte 'Versicherungsumfang/Betrieb', mit welchem Kompetenzträger die Anfrage abgestimmt wurde.", _
                           MsgBoxStyle.Information, "Dialog Gewerbe Tarifrechner")
        End If
    End Sub

    ''' <summary>
    ''' Shared by opt02_2 and opt04_1 and has no IsLoading check, so the agreement field also
    ''' follows answers set while loading.
    ''' </summary>
    Private Sub opt02_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles opt02_2.SelectedIndexChanged, opt04_1.SelectedIndexChanged
        DeAktivateKompetenzträger()
    End Sub
#End Region

#Region "05 Leitungswasser"
    Private Sub opt04_1_Validating(sender As Object, e As EventArgs) Handles opt04_1.SelectedIndexChanged
        If IsLoading Then Exit Sub
        If opt04_1.SelectedIndex = 0 Then
            RentadorMsgBox("Für dieses Risiko besteht Anfragepflicht. Erfassen Sie bitte unter Registerkarte 'Versicherungsumfang/Betrieb', mit welchem Kompetenzträger die Anfrage abgestimmt wurde.", _
                           MsgBoxStyle.Information, "Dialog Gewerbe Tarifrechner")
        End If


    End Sub

    Private Sub opt05_1_Validating(sender As Object, e As EventArgs) Handles opt05_1.SelectedIndexChanged
        If IsLoading Then Exit Sub

        If opt05_1.SelectedIndex = 1 Then
            RentadorMsgBox("Beachten Sie bitte, dass spätestens bei Antragstellung ein Gebäudezustandsbericht einzureichen ist!", _
                           MsgBoxStyle.Information, "Dialog Gewerbe Tarifrechner")
        End If

        RaiseEvent AnlagenNotOK()
    End Sub

    Private Sub DeAktivateKompetenzträger()

        Dim bZZmK As Boolean
        ' Either question at index 0 needs a second agreement; for example opt02_2 at 1 and
        ' opt04_1 at 0 gives True. Enabled is set with Visible so the height check below can read
        ' it.
        bZZmK = opt02_2.SelectedIndex = 0 Or opt04_1.SelectedIndex = 0
        txtVereinbarung2.Visible = bZZmK
        lblVereinbarung2.Visible = bZZmK
        txtVereinbarung2.Enabled = bZZmK

        ' The group ends 40 pixels below the top of the last shown agreement field, so the space
        ' of txtVereinbarung2 is cut off when it is hidden.
        If txtVereinbarung2.Enabled Then
            grp08Vereinbarungen.Height = txtVereinbarung2.Top + 40
        Else
            grp08Vereinbarungen.Height = txtVereinbarung1.Top + 40
        End If

    End Sub

#End Region

    Private Sub opt04_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles opt04_1.SelectedIndexChanged

    End Sub

#Region "06 Allgemeine Fragen"
    Private Sub opt06_1_Validating(sender As Object, e As EventArgs) Handles opt06_1.SelectedIndexChanged
        If IsLoading Then Exit Sub
        ' Index 0 here and in opt06_3 means the building has the feature, so the user is reminded
        ' to pick the matching storm/hail surcharge.
        If opt06_1.SelectedIndex = 0 Then
            RentadorMsgBox("Sie haben Gebäude mit einer oder mehreren offenen Seiten. Sie müssen bei dem in Frage kommenden Gebäude den Zuschlag in Sturm/Hagel für Gebäude mit offenen Seiten auswählen!", _
                           MsgBoxStyle.Information, "Dialog Gewerbe Tarifrechner")
        End If
    End Sub

    Private Sub opt06_3_Validating(sender As Object, e As EventArgs) Handles opt06_3.SelectedIndexChanged
        If IsLoading Then Exit Sub
        If opt06_3.SelectedIndex = 0 Then
            RentadorMsgBox("Sie haben Gebäude mit Sonnenkollektoren/Photovoltaikanlagen. Sie müssen bei dem in Frage kommenden Gebäude den Zuschlag in Sturm/Hagel für Gebäude mit Sonnenkollektoren/Photovoltaikanlagen auswählen!", _
                           MsgBoxStyle.Information, "Dialog Gewerbe Tarifrechner")
        End If
    End Sub

#End Region

    Public Property GebäudeAlterÜber50Jahre() As Boolean
        Get
            Return m_bGebäudeAlterÜber50Jahre
        End Get
        Set(ByVal Value As Boolean)
            '800 - Gebäudealter
            m_bGebäudeAlterÜber50Jahre = Value
            lbl05_1.Visible = m_bGebäudeAlterÜber50Jahre
            opt05_1.Visible = m_bGebäudeAlterÜber50Jahre
            ' The water group needs both this flag and m_bAngabenLW, so setting False hides it
            ' whatever m_bAngabenLW holds. The relocate handler is then called directly, with
            ' Nothing as sender and arguments, to fit the layout to the new visibility.
            grp05AngabenLeitungswasser.Visible = m_bGebäudeAlterÜber50Jahre And m_bAngabenLW
            grp05AngabenLeitungswasser_ReLocate(Nothing, Nothing)
        End Set
    End Property

End Class

Imports DevExpress.XtraTab

''' <summary>
''' Modellauswahl der Gruppenunfallversicherung: 1 Betrieb, 2 Sportverein, 3 Verein,
''' 4 Bauhelfer (0 = noch keines). Die Wahl baut die Gruppen der Leistungsumfänge neu auf und
''' gibt die Kalkulationsseite des Modells frei.
''' </summary>
Partial Public Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    Private Property IsLoading As Boolean = True

    Public ReadOnly Property IsGID() As Boolean
        Get
            Return ApplicationLevel = 1
        End Get
    End Property

#Region "Modell"
    Public Property Modell1 As Boolean
        Get
            Return m_iModell = 1
        End Get
        Set(ByVal Value As Boolean)
            If Value Then SetModell(1)
        End Set
    End Property

    Public Property Modell2 As Boolean
        Get
            Return m_iModell = 2
        End Get
        Set(ByVal Value As Boolean)
            If Value Then SetModell(2)
        End Set
    End Property

    Public Property Modell3 As Boolean
        Get
            Return m_iModell = 3
        End Get
        Set(ByVal Value As Boolean)
            If Value Then SetModell(3)
        End Set
    End Property

    Public Property Modell4 As Boolean
        Get
            Return m_iModell = 4
        End Get
        Set(ByVal Value As Boolean)
            If Value Then SetModell(4)
        End Set
    End Property

    ''' <summary>
    ''' Kein Modell gewählt: nur die Modellauswahl ist offen.
    ''' </summary>
    Public Sub Modell0()
        SetModell(0)
    End Sub

    ''' <summary>
    ''' Baut die Gruppen für das Modell neu auf (InitRisiko legt die Layouts der Betriebs- und
    ''' Vereinsgruppen an und stellt sie auf die Seiten des Modells), gibt nur dessen
    ''' Kalkulationsseite frei und wechselt dorthin. Bauhelfer zahlen einen Einmalbeitrag.
    ''' </summary>
    Private Sub SetModell(ByVal iModell As Integer)
        If iModell = m_iModell AndAlso Not objLayoutControlBetrieb Is Nothing AndAlso Not objLayoutControlBetrieb.IsDisposed Then Exit Sub
        m_iModell = iModell
        SuspendLayout()
        If Not objLayoutControlBetrieb Is Nothing Then objLayoutControlBetrieb.Dispose()
        If Not objLayoutControlVerein Is Nothing Then objLayoutControlVerein.Dispose()
        InitRisiko()
        ' Die Namensliste 21 gehört zur Mitarbeitergruppe 1 (Betrieb_g01) der Vereinsmodelle; nur das
        ' Modell Verein zeigt Mitarbeitergruppen (die des Sportvereins sind ausgeblendet).
        objAllgemeineFragen.ShowGruppe(21) = (iModell = 3)

        Dim arrSeiten() As XtraTabPage = {pg01KalkulationBetriebe, pg01KalkulationSportverein, pg01KalkulationVerein, pg01KalkulationBauhelfer}
        For i As Integer = 0 To 3
            arrSeiten(i).PageEnabled = (i + 1 = iModell)
        Next
        objAllgemeineFragen.Einmalbeitrag = (iModell = 4)
        objTabControl.SelectedTabPageIndex = iModell
        If iModell = 4 Then CalcBauhelfer()
        ResumeLayout(False)
        ResetVorgang()
    End Sub

    Private Sub cmdModell1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdModell1.Click
        Modell1 = True
    End Sub

    Private Sub cmdModell2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdModell2.Click
        Modell2 = True
    End Sub

    Private Sub cmdModell3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdModell3.Click
        Modell3 = True
    End Sub

    Private Sub cmdModell4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdModell4.Click
        Modell4 = True
    End Sub
#End Region

    ''' <summary>
    ''' Ein neuer Vorgang beginnt ohne Modell; ein zuvor geladener Antrag hat sein Modell schon.
    ''' Die namentliche Erfassung der Bauhelfer zeigt deren Namensliste (Gruppe 1).
    ''' </summary>
    Private Sub frmAntragGruppenunfall_LoadModell(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If objLayoutControlBetrieb Is Nothing Then Modell0()
        AddHandler optBauhelferNamentlich.SelectedIndexChanged, AddressOf optBauhelferNamentlich_SelectedIndexChanged
    End Sub

#Region "Bauhelfer"
    ''' <summary>
    ''' Anzahl, Dauer und Zuschlag/Nachlass der Bauhelfer ändern den Einmalbeitrag.
    ''' </summary>
    Private Sub Bauhelfer_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBauhelferAnzVP.Validated, cmbBauhelferDauer.SelectedIndexChanged, perBauhelferRisikozuschlag.Validated, perBauhelferSondernachlass.Validated
        If Modell4 Then CalcBauhelfer()
    End Sub
#End Region

End Class

Option Explicit On

''' <summary>
''' Eine namentlich erfasste Person einer Gruppe: Name, Geburtsdatum, die drei Gesundheitsfragen
''' (Antwort 0 = ja, 1 = nein, -1 = offen) und der Bezugsberechtigte im Todesfall. Für jede Person
''' mit beantworteten Gesundheitsfragen wird eine Zusatzerklärung gedruckt.
''' </summary>
Public Class ucDetailPersonen

    ''' <summary>
    ''' SetLayout stacks the blocks: name 30, questions 90, beneficiary 34 pixels.
    ''' </summary>
    Private Const HOEHE_NAME As Integer = 30
    Private Const HOEHE_FRAGEN As Integer = 90
    Private Const HOEHE_BEZUG As Integer = 34

    ''' <summary>
    ''' By default the questions are shown and the beneficiary block is hidden.
    ''' </summary>
    Private m_bShowGesundheitsfragen As Boolean = True
    Private m_bShowBezugsberechtigter As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Running SetLayout in the constructor makes visibility and height match these defaults
        ' before any setter is called.
        SetLayout()
    End Sub

#Region "Eigenschaften"
    Public Property LfdNummer As Short

    Public Property ShowGesundheitsfragen As Boolean
        Get
            Return m_bShowGesundheitsfragen
        End Get
        Set(ByVal Value As Boolean)
            m_bShowGesundheitsfragen = Value
            ' Each setter reapplies the whole layout, because the beneficiary block's position
            ' depends on both flags.
            SetLayout()
        End Set
    End Property

    ''' <summary>
    ''' Bei Direktanspruch auf die Todesfallleistung wird der Bezugsberechtigte erfragt.
    ''' </summary>
    Public Property ShowBezugsberechtigter As Boolean
        Get
            Return m_bShowBezugsberechtigter
        End Get
        Set(ByVal Value As Boolean)
            m_bShowBezugsberechtigter = Value
            SetLayout()
        End Set
    End Property

    Public Property Frage1 As Short
        Get
            ' The answer properties pass SelectedIndex through directly, so -1 means unanswered.
            Return optFrage1.SelectedIndex
        End Get
        Set(ByVal Value As Short)
            optFrage1.SelectedIndex = Value
        End Set
    End Property

    Public Property Frage2 As Short
        Get
            Return optFrage2.SelectedIndex
        End Get
        Set(ByVal Value As Short)
            optFrage2.SelectedIndex = Value
        End Set
    End Property

    Public Property Frage3 As Short
        Get
            Return optFrage3.SelectedIndex
        End Get
        Set(ByVal Value As Short)
            optFrage3.SelectedIndex = Value
        End Set
    End Property

    Public Property Bezugsberechtigter As Short
        Get
            Return optBezugsberechtigter.SelectedIndex
        End Get
        Set(ByVal Value As Short)
            optBezugsberechtigter.SelectedIndex = Value
        End Set
    End Property

    Public Property Krankheiten As String
        Get
            Return txtKrankheiten.Text
        End Get
        Set(ByVal Value As String)
            txtKrankheiten.Text = Value
        End Set
    End Property

    Public Property AnzahlUnfälle As String
        Get
            Return txtAnzahlUnfälle.Text
        End Get
        Set(ByVal Value As String)
            txtAnzahlUnfälle.Text = Value
        End Set
    End Property

    Public Property JahrUnfall As String
        Get
            Return txtJahrUnfall.Text
        End Get
        Set(ByVal Value As String)
            txtJahrUnfall.Text = Value
        End Set
    End Property

    Public Property Unfall As String
        Get
            Return txtUnfall.Text
        End Get
        Set(ByVal Value As String)
            txtUnfall.Text = Value
        End Set
    End Property

    Public Property Sehstärke As String
        Get
            Return txtSehstärke.Text
        End Get
        Set(ByVal Value As String)
            txtSehstärke.Text = Value
        End Set
    End Property

    Public Property BezugsberechtigterVorname As String
        Get
            Return txtBezugsberechtigterVorname.Text
        End Get
        Set(ByVal Value As String)
            txtBezugsberechtigterVorname.Text = Value
        End Set
    End Property

    Public Property BezugsberechtigterName As String
        Get
            Return txtBezugsberechtigterName.Text
        End Get
        Set(ByVal Value As String)
            txtBezugsberechtigterName.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Wahr, sobald die Gesundheitsfragen gezeigt und alle drei beantwortet sind.
    ''' </summary>
    Public ReadOnly Property GesundheitsfragenErfasst As Boolean
        Get
            ' When the questions are hidden this is False, even if answers are set.
            Return m_bShowGesundheitsfragen And Frage1 <> -1 And Frage2 <> -1 And Frage3 <> -1
        End Get
    End Property
#End Region

#Region "Methoden"
    Public Function GetPersonName() As String
        ' Trim removes the separator when one part is empty: "" and "Muster" give "Muster", and
        ' two empty names give "".
        Return String.Format("{0} {1}", txtVorname.Text, txtNachname.Text).Trim
    End Function

    ''' <summary>
    ''' Alter der Person am Stichtag in vollendeten Jahren, -1 ohne Geburtsdatum.
    ''' </summary>
    Public Function Alter(ByVal dStichtag As Date) As Integer
        ' Without a birth date the result is -1, not an age.
        If dtmGeburtsdatum.EditValue Is Nothing Then Return -1
        Dim dGeburt As Date = dtmGeburtsdatum.DateTime
        Alter = dStichtag.Year - dGeburt.Year
        ' The year difference drops by one if the birthday has not yet been reached. Born 15 June,
        ' on 14 June 24 years later, gives 23. A 29 February birthday moves to 28 February in
        ' non-leap years.
        If dStichtag < dGeburt.AddYears(Alter) Then Alter -= 1
    End Function

    ''' <summary>
    ''' Im Antragsprozess sind Name, Geburtsdatum, gezeigte Gesundheitsfragen (bei "ja" mit den
    ''' Angaben dazu) und ein namentlicher Bezugsberechtigter Pflicht.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        ' Outside the application process every person passes, and no field is checked or marked.
        If Not bAntragsprozess Then Return True
        Dim bOK As Boolean = True
        bOK = bOK And ValidateText(txtVorname)
        bOK = bOK And ValidateText(txtNachname)
        bOK = bOK And ValidateDate(dtmGeburtsdatum)
        If m_bShowGesundheitsfragen Then
            bOK = bOK And ValidateOption(optFrage1)
            bOK = bOK And ValidateOption(optFrage2)
            bOK = bOK And ValidateOption(optFrage3)
            ' Detail text is required only for the answer 0 (ja). For question 2 only txtUnfall is
            ' required, not the count or the year.
            If Frage1 = 0 Then bOK = bOK And ValidateText(txtKrankheiten)
            If Frage2 = 0 Then bOK = bOK And ValidateText(txtUnfall)
            If Frage3 = 0 Then bOK = bOK And ValidateText(txtSehstärke)
        End If
        ' Answer 1 enables the name fields. Only the surname of the beneficiary is then mandatory.
        If m_bShowBezugsberechtigter And Bezugsberechtigter = 1 Then
            bOK = bOK And ValidateText(txtBezugsberechtigterName)
        End If
        Return bOK
    End Function

    Public Function GetSaveXML() As String
        Dim sXML As String = ""
        sXML &= String.Format("<{0}>{1}</{0}>", "Vorname", ParseAttributeValue(txtVorname.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "Nachname", ParseAttributeValue(txtNachname.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "Geburtsdatum", ParseAttributeValue(dtmGeburtsdatum.Text))
        ' Answers are written as raw indices, including -1. Text values pass through
        ' ParseAttributeValue. Text in disabled fields is saved as well.
        sXML &= String.Format("<{0}>{1}</{0}>", "Frage1", Frage1)
        sXML &= String.Format("<{0}>{1}</{0}>", "Krankheiten", ParseAttributeValue(Krankheiten))
        sXML &= String.Format("<{0}>{1}</{0}>", "Frage2", Frage2)
        sXML &= String.Format("<{0}>{1}</{0}>", "AnzahlUnfälle", ParseAttributeValue(AnzahlUnfälle))
        sXML &= String.Format("<{0}>{1}</{0}>", "JahrUnfall", ParseAttributeValue(JahrUnfall))
        sXML &= String.Format("<{0}>{1}</{0}>", "Unfall", ParseAttributeValue(Unfall))
        sXML &= String.Format("<{0}>{1}</{0}>", "Frage3", Frage3)
        sXML &= String.Format("<{0}>{1}</{0}>", "Sehstärke", ParseAttributeValue(Sehstärke))
        sXML &= String.Format("<{0}>{1}</{0}>", "Bezugsberechtigter", Bezugsberechtigter)
        sXML &= String.Format("<{0}>{1}</{0}>", "BezugsberechtigterVorname", ParseAttributeValue(BezugsberechtigterVorname))
        sXML &= String.Format("<{0}>{1}</{0}>", "BezugsberechtigterName", ParseAttributeValue(BezugsberechtigterName))
        Return sXML
    End Function

    Private Sub SetLayout()
        For Each oControl As Control In New Control() {lblFrage1, optFrage1, txtKrankheiten, lblFrage2, optFrage2, txtAnzahlUnfälle, txtJahrUnfall, txtUnfall, lblFrage3, optFrage3, txtSehstärke}
            oControl.Visible = m_bShowGesundheitsfragen
        Next
        ' With both blocks shown, iTopBezug is 30 + 90 = 120. Labels go to 126, the other controls
        ' to 122, and the height is 154. Without questions the height is 30 + 34 = 64.
        Dim iTopBezug As Integer = HOEHE_NAME + IIf(m_bShowGesundheitsfragen, HOEHE_FRAGEN, 0)
        For Each oControl As Control In New Control() {lblBezugsberechtigter, optBezugsberechtigter, txtBezugsberechtigterVorname, txtBezugsberechtigterName}
            oControl.Visible = m_bShowBezugsberechtigter
            oControl.Top = iTopBezug + IIf(TypeOf oControl Is genLabel, 6, 2)
        Next
        Height = iTopBezug + IIf(m_bShowBezugsberechtigter, HOEHE_BEZUG, 0)
    End Sub
#End Region

#Region "Ereignisse der Steuerelemente"
    Private Sub Frage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFrage1.SelectedIndexChanged, optFrage2.SelectedIndexChanged, optFrage3.SelectedIndexChanged, optBezugsberechtigter.SelectedIndexChanged
        ' Any answer removes the mark that validation may have set on the option group.
        sender.BackColor = Color.Transparent
        ' Detail fields are enabled only for the answer 0, and beneficiary names only for 1.
        ' Disabling keeps the entered text.
        txtKrankheiten.Enabled = (Frage1 = 0)
        txtAnzahlUnfälle.Enabled = (Frage2 = 0)
        txtJahrUnfall.Enabled = (Frage2 = 0)
        txtUnfall.Enabled = (Frage2 = 0)
        txtSehstärke.Enabled = (Frage3 = 0)
        txtBezugsberechtigterVorname.Enabled = (Bezugsberechtigter = 1)
        txtBezugsberechtigterName.Enabled = (Bezugsberechtigter = 1)
    End Sub
#End Region

End Class

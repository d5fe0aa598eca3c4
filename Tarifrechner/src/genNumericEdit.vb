Option Explicit On

Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' Eingabefeld für Beträge, Summen und Sätze. Der Wert steht als Text in NumericFormat im Feld
''' (gerundet auf Precision Stellen, bei Round1000 auf volle Tausend) und ist als DecimalValue zu
''' lesen. Ein nicht numerischer Text, ein Wert außerhalb MinValue..MaxValue oder ein leeres
''' Pflichtfeld setzen den Fehlerzustand (IsError, Fehlermeldung, ErrorText am Feld) und lösen
''' FeldeingabeFehlerhaft aus, eine fehlerfreie Eingabe FeldeingabeFehlerfrei.
''' </summary>
Public Class genNumericEdit
    Inherits hiTextbox

    Public Event FeldeingabeFehlerfrei(ByVal sender As Object)
    Public Event FeldeingabeFehlerhaft(ByVal sender As Object, ByVal sFehler As String)

    Private Const MSG_PFLICHTFELD As String = "Bitte füllen Sie dieses Pflichtfeld aus!"
    Private Const MSG_NICHT_NUMERISCH As String = "Bitte geben Sie einen nummerischen Wert ein!"
    Private Const MSG_BEREICH As String = "Der Wert liegt außerhalb des zulässigen Bereichs."
    Private Const MSG_TITEL As String = "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!"

    Private m_sNumericFormat As String = "n2"
    Private m_iPrecision As Integer = 2
    Private m_bRound1000 As Boolean = False
    Private m_bShowZeroValue As Boolean = False
    Private m_bIsPflichtfeld As Boolean = False
    Private m_bEigenerFehler As Boolean = False
    Private m_oOldEditValue As Object

#Region "Eigenschaften"
    Public Property MinValue As Decimal = Decimal.MinValue
    Public Property MaxValue As Decimal = Decimal.MaxValue
    Public Property MsgNotNumeric As String = MSG_NICHT_NUMERISCH
    Public Property MsgOutOfRange As String = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Public Property ShowErrorMsg As Boolean = True
    Public Property IsError As Boolean
    Public Property Fehlermeldung As String

    ''' <summary>Beim Sperren wird der Wert gelöscht.</summary>
    Public Property KillValueByDisabling As Boolean = True
    ''' <summary>Solange das Feld gesperrt ist, wird der Wert nicht angezeigt (er bleibt erhalten).</summary>
    Public Property HideValueByDisabling As Boolean = False
    ''' <summary>Solange das Feld gesperrt ist, ist DecimalValue 0.</summary>
    Public Property NullByDisabled As Boolean = True

    Public Property NumericFormat() As String
        Get
            Return m_sNumericFormat
        End Get
        Set(ByVal Value As String)
            m_sNumericFormat = If(Value, "")
            NeuFormatieren()
        End Set
    End Property

    Public Property Precision() As Integer
        Get
            Return m_iPrecision
        End Get
        Set(ByVal Value As Integer)
            m_iPrecision = Math.Max(0, Value)
            NeuFormatieren()
        End Set
    End Property

    Public Property Round1000() As Boolean
        Get
            Return m_bRound1000
        End Get
        Set(ByVal Value As Boolean)
            m_bRound1000 = Value
            NeuFormatieren()
        End Set
    End Property

    Public Property ShowZeroValue() As Boolean
        Get
            Return m_bShowZeroValue
        End Get
        Set(ByVal Value As Boolean)
            m_bShowZeroValue = Value
            NeuFormatieren()
        End Set
    End Property

    Public Property IsPflichtfeld() As Boolean
        Get
            Return m_bIsPflichtfeld
        End Get
        Set(ByVal Value As Boolean)
            m_bIsPflichtfeld = Value
            Pruefen()
        End Set
    End Property

    Public Property IsReadOnly() As Boolean
        Get
            Return Properties.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Properties.ReadOnly = Value
            TabStop = Not Value
        End Set
    End Property

    ''' <summary>Der Wert, den das Feld beim Betreten hatte.</summary>
    Public Shadows ReadOnly Property OldEditValue() As Object
        Get
            Return m_oOldEditValue
        End Get
    End Property

    ''' <summary>Der angezeigte Text ohne Währungszeichen (z.B. "1.234,56").</summary>
    Public ReadOnly Property TextOhneEUR() As String
        Get
            Return Text.Replace("€", "").Replace("EUR", "").Trim
        End Get
    End Property
#End Region

#Region "Wert"
    Public Overrides Property DecimalValue() As Decimal
        Get
            Dim dWert As Decimal
            If NullByDisabled AndAlso Not Enabled Then Return 0
            If Not LeseZahl(MyBase.EditValue, dWert) Then Return 0
            Return Runden(dWert)
        End Get
        Set(ByVal Value As Decimal)
            EditValue = Value
        End Set
    End Property

    Public Overrides Property EditValue() As Object
        Get
            Return MyBase.EditValue
        End Get
        Set(ByVal Value As Object)
            MyBase.EditValue = Value
            Pruefen()
        End Set
    End Property

    ''' <summary>Leert das Feld und hebt den Fehlerzustand auf.</summary>
    Public Sub ResetValue()
        MyBase.EditValue = ""
        m_bEigenerFehler = False
        ErrorText = ""
        Fehlermeldung = ""
        IsError = False
    End Sub

    Protected Overrides ReadOnly Property DisplayText() As String
        Get
            If HideValueByDisabling AndAlso Not Enabled Then Return ""
            Return MyBase.DisplayText
        End Get
    End Property

    Private Function Runden(ByVal dWert As Decimal) As Decimal
        dWert = Math.Round(dWert, Math.Min(m_iPrecision, 28), MidpointRounding.AwayFromZero)
        If m_bRound1000 Then dWert = Math.Round(dWert / 1000D, 0, MidpointRounding.AwayFromZero) * 1000D
        Return dWert
    End Function

    Protected Overrides Function Formatieren(ByVal dWert As Decimal) As String
        dWert = Runden(dWert)
        If dWert = 0 AndAlso Not m_bShowZeroValue Then Return ""
        Try
            Return dWert.ToString(m_sNumericFormat, CultureInfo.CurrentCulture)
        Catch ex As FormatException
            Return dWert.ToString(CultureInfo.CurrentCulture)
        End Try
    End Function

    ''' <summary>Stellt einen numerischen Wert nach den aktuellen Format- und Rundungsregeln dar.</summary>
    Private Sub NeuFormatieren()
        Dim dWert As Decimal
        If LeseZahl(MyBase.EditValue, dWert) Then MyBase.EditValue = dWert
    End Sub
#End Region

#Region "Prüfung"
    ''' <summary>Die Fehlermeldung zum aktuellen Wert; "" wenn er zulässig ist.</summary>
    Private Function ErmittleFehler() As String
        Dim dWert As Decimal
        If Not Enabled OrElse IsReadOnly Then Return ""
        If IstLeer() Then
            If m_bIsPflichtfeld Then Return MSG_PFLICHTFELD
            Return ""
        End If
        If Not LeseZahl(MyBase.EditValue, dWert) Then Return If(String.IsNullOrEmpty(MsgNotNumeric), MSG_NICHT_NUMERISCH, MsgNotNumeric)
        dWert = Runden(dWert)
        If dWert < MinValue OrElse dWert > MaxValue Then
            If String.IsNullOrEmpty(MsgOutOfRange) Then Return MSG_BEREICH
            Return String.Format(CultureInfo.CurrentCulture, MsgOutOfRange, MinValue, MaxValue)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Setzt oder löst den Fehlerzustand. Ein Fehler, den der Aufrufer gesetzt hat, bleibt stehen,
    ''' bis er ihn selbst aufhebt.
    ''' </summary>
    Private Function Pruefen() As String
        Dim sFehler As String = ""
        Try
            sFehler = ErmittleFehler()
            If sFehler = "" Then
                If m_bEigenerFehler Then
                    m_bEigenerFehler = False
                    ErrorText = ""
                    Fehlermeldung = ""
                    IsError = False
                End If
                RaiseEvent FeldeingabeFehlerfrei(Me)
            Else
                m_bEigenerFehler = True
                Fehlermeldung = sFehler
                IsError = True
                ErrorText = sFehler
                RaiseEvent FeldeingabeFehlerhaft(Me, sFehler)
            End If
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
        Return sFehler
    End Function

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        m_oOldEditValue = MyBase.EditValue
        MyBase.OnEnter(e)
    End Sub

    ''' <summary>
    ''' Beim Verlassen: eine zulässige Eingabe wird im NumericFormat dargestellt (aus "12345,6" wird
    ''' "12.345,60"). Die Validating-Behandlung der Aufrufer folgt; besteht danach ein unzulässiger
    ''' Wert, bleibt der Fokus im Feld, bei ShowErrorMsg mit der Meldung. Ein leeres Pflichtfeld
    ''' wird nur markiert.
    ''' </summary>
    Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
        If Pruefen() = "" Then NeuFormatieren()
        MyBase.OnValidating(e)
        If m_bEigenerFehler AndAlso Not IstLeer() Then
            e.Cancel = True
            If ShowErrorMsg AndAlso FindForm() IsNot Nothing AndAlso FindForm().Visible Then
                MsgBox(Fehlermeldung, MsgBoxStyle.Exclamation, MSG_TITEL)
            End If
        End If
    End Sub
#End Region

#Region "Sperren"
    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        If Not Enabled Then
            If KillValueByDisabling Then MyBase.EditValue = ""
            If m_bEigenerFehler Then Pruefen()
        End If
        MyBase.OnEnabledChanged(e)
        ShowValue()
    End Sub
#End Region

End Class

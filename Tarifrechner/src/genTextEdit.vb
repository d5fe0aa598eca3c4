Option Explicit On

Imports System.ComponentModel

''' <summary>
''' Texteingabefeld mit Pflichtfeld- und Fehlerzustand. Beim Sperren wird der Text je nach
''' Einstellung gelöscht (KillValueByDisabling) oder bis zur Freigabe ausgeblendet
''' (HideValueByDisabling).
''' </summary>
Public Class genTextEdit
    Inherits DevExpress.XtraEditors.TextEdit

    Private Const MSG_PFLICHTFELD As String = "Bitte füllen Sie dieses Pflichtfeld aus!"

    Private m_bIsPflichtfeld As Boolean = False
    ''' <summary>
    ''' True while the error state was set by Pruefen. Pruefen clears IsError, ErrorText and
    ''' Fehlermeldung only when this flag is set, so an error set by other code stays in place.
    ''' </summary>
    Private m_bEigenerFehler As Boolean = False

#Region "Eigenschaften"
    Public Property IsError As Boolean
    Public Property Fehlermeldung As String
    Public Property KillValueByDisabling As Boolean = False
    Public Property HideValueByDisabling As Boolean = False

    Public Property IsPflichtfeld() As Boolean
        Get
            Return m_bIsPflichtfeld
        End Get
        Set(ByVal Value As Boolean)
            m_bIsPflichtfeld = Value
            ' The check runs at once. Switching the flag on for an empty, enabled, writable field
            ' sets the error, and switching it off clears an error that Pruefen set.
            Pruefen()
        End Set
    End Property

    Public Property IsReadOnly() As Boolean
        Get
            Return Properties.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Properties.ReadOnly = Value
            ' A read-only field leaves the tab order. Pruefen also skips it, so a read-only
            ' Pflichtfeld never shows the message.
            TabStop = Not Value
        End Set
    End Property
#End Region

#Region "Wert"
    Public Overrides Property EditValue() As Object
        Get
            Return MyBase.EditValue
        End Get
        Set(ByVal Value As Object)
            MyBase.EditValue = Value
            ' Every assignment runs the check again. Assigning "" to an enabled Pflichtfeld sets
            ' the error, and a later "abc" clears it.
            Pruefen()
        End Set
    End Property

    ''' <summary>Leert das Feld und hebt den Fehlerzustand auf.</summary>
    Public Sub ResetValue()
        ' This writes the base value directly, so no check runs. An empty Pflichtfeld stays
        ' without error until the next assignment or validation.
        MyBase.EditValue = ""
        m_bEigenerFehler = False
        ErrorText = ""
        Fehlermeldung = ""
        IsError = False
    End Sub

    ''' <summary>Ein Text wird gezeigt, wie er ist; gesperrt und ausgeblendet bleibt das Feld leer.</summary>
    Protected Overrides ReadOnly Property DisplayText() As String
        Get
            ' This is tested first, so a disabled field with HideValueByDisabling shows nothing
            ' while EditValue keeps its text.
            If HideValueByDisabling AndAlso Not Enabled Then Return ""
            If TypeOf MyBase.EditValue Is String Then Return CStr(MyBase.EditValue)
            Return MyBase.DisplayText
        End Get
    End Property
#End Region

#Region "Prüfung"
    ''' <summary>Ein freigegebenes, beschreibbares Pflichtfeld ohne Text ist fehlerhaft.</summary>
    Private Function Pruefen() As String
        Dim sFehler As String = ""
        Try
            ' Convert.ToString turns Nothing and DBNull into "", and Trim makes a text of blanks
            ' count as empty too.
            If m_bIsPflichtfeld AndAlso Enabled AndAlso Not IsReadOnly AndAlso Convert.ToString(MyBase.EditValue).Trim = "" Then sFehler = MSG_PFLICHTFELD
            If sFehler = "" Then
                If m_bEigenerFehler Then
                    m_bEigenerFehler = False
                    ErrorText = ""
                    Fehlermeldung = ""
                    IsError = False
                End If
            Else
                m_bEigenerFehler = True
                Fehlermeldung = sFehler
                IsError = True
                ErrorText = sFehler
            End If
        Catch ex As Exception
            ' A failure is only written to debug output. The caller gets whatever message was
            ' found before it.
            Debug.Print(ex.Message)
        End Try
        Return sFehler
    End Function

    Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
        Pruefen()
        MyBase.OnValidating(e)
    End Sub
#End Region

#Region "Sperren"
    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        If Not Enabled Then
            ' The value is cleared through the base property, so this assignment does not run the
            ' check itself.
            If KillValueByDisabling Then MyBase.EditValue = ""
            ' Enabled is now False, so Pruefen finds no error and removes the one it set. Enabling
            ' the field again runs no check here.
            If m_bEigenerFehler Then Pruefen()
        End If
        MyBase.OnEnabledChanged(e)
        ShowValue()
    End Sub
#End Region

End Class

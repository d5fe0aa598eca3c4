Option Explicit On

Imports System.ComponentModel

''' <summary>
''' Auswahlfeld mit Pflichtfeld- und Fehlerzustand. Mit OnlyListentries ist nur ein Eintrag der
''' Liste zulässig; ein anderer Text setzt den Fehlerzustand und hält beim Verlassen den Fokus
''' (bei ShowErrorMsg mit der Meldung).
''' </summary>
Public Class genComboBox
    Inherits DevExpress.XtraEditors.ComboBoxEdit

    Private Const MSG_PFLICHTFELD As String = "Bitte wählen Sie einen Eintrag aus!"
    Private Const MSG_NUR_LISTE As String = "Bitte wählen Sie einen Eintrag aus der Liste aus!"
    Private Const MSG_TITEL As String = "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!"

    ''' <summary>
    ''' This marks an error set by this control, and Pruefen clears only such an error. An error the
    ''' caller set stays in place.
    ''' </summary>
    Private m_bEigenerFehler As Boolean = False

#Region "Eigenschaften"
    Public Property IsPflichtfeld As Boolean
    Public Property IsError As Boolean
    Public Property Fehlermeldung As String
    Public Property ShowErrorMsg As Boolean = True
    Public Property OnlyListentries As Boolean = False

    Public Property IsReadOnly() As Boolean
        Get
            Return Properties.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Properties.ReadOnly = Value
            ' Read-only boxes are taken out of the tab order.
            TabStop = Not Value
        End Set
    End Property
#End Region

#Region "Prüfung"
    ''' <summary>Leer heißt: kein Text oder nur der Hinweistext (NullText).</summary>
    Private Function IstLeer() As Boolean
        ' Convert.ToString turns Nothing into "", so a null value also counts as empty.
        Dim sText As String = Convert.ToString(EditValue).Trim
        Return sText = "" OrElse sText = Properties.NullText
    End Function

    Private Function Pruefen() As String
        Dim sFehler As String = ""
        Try
            If Enabled AndAlso Not Properties.ReadOnly Then
                If IstLeer() Then
                    If IsPflichtfeld Then sFehler = MSG_PFLICHTFELD
                ElseIf OnlyListentries AndAlso Properties.Items.Count > 0 AndAlso SelectedIndex < 0 Then
                    sFehler = MSG_NUR_LISTE
                End If
            End If
            ' With no error, only the control's own earlier error is cleared.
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
            Debug.Print(ex.Message)
        End Try
        Return sFehler
    End Function

    Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
        Pruefen()
        MyBase.OnValidating(e)
        ' Focus is held only for an error on a non-empty text. For example, an empty required box
        ' gets MSG_PFLICHTFELD marked, but IstLeer is True, so the user can still leave the box.
        If m_bEigenerFehler AndAlso Not IstLeer() Then
            e.Cancel = True
            ' The message box appears only on a visible form, so validation while the form is
            ' hidden or loading shows no dialog.
            If ShowErrorMsg AndAlso FindForm() IsNot Nothing AndAlso FindForm().Visible Then
                MsgBox(Fehlermeldung, MsgBoxStyle.Exclamation, MSG_TITEL)
            End If
        End If
    End Sub

    ''' <summary>Eine Zuweisung im Programm wird sofort geprüft.</summary>
    Public Overrides Property EditValue() As Object
        Get
            Return MyBase.EditValue
        End Get
        Set(ByVal Value As Object)
            ' A value set by the program is checked at once. A text that is not in the list gets
            ' marked even though the user never left the box.
            MyBase.EditValue = Value
            Pruefen()
        End Set
    End Property
#End Region

End Class

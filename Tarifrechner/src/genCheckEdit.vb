Option Explicit On

Imports System.ComponentModel

''' <summary>
''' Kontrollkästchen mit Pflichtfeld- und Fehlerzustand. Ein Pflichtfeld muss angehakt sein. Mit
''' KillCheckByDisabling wird der Haken beim Sperren entfernt.
''' </summary>
Public Class genCheckEdit
    Inherits DevExpress.XtraEditors.CheckEdit

    Private Const MSG_PFLICHTFELD As String = "Bitte bestätigen Sie diese Angabe!"

    ''' <summary>
    ''' This marks that the current error was set by this control. Pruefen clears only such an error
    ''' and leaves one set by the caller untouched.
    ''' </summary>
    Private m_bEigenerFehler As Boolean = False

#Region "Eigenschaften"
    Public Property IsPflichtfeld As Boolean
    Public Property IsError As Boolean
    Public Property Fehlermeldung As String
    Public Property KillCheckByDisabling As Boolean = False
#End Region

#Region "Prüfung"
    Private Sub Pruefen()
        Try
            ' A missing check is an error only for a required field that is enabled and editable.
            ' Disabled or read-only boxes never produce one.
            If IsPflichtfeld AndAlso Enabled AndAlso Not Properties.ReadOnly AndAlso Not Checked Then
                m_bEigenerFehler = True
                Fehlermeldung = MSG_PFLICHTFELD
                IsError = True
                ErrorText = MSG_PFLICHTFELD
            ElseIf m_bEigenerFehler Then
                m_bEigenerFehler = False
                ErrorText = ""
                Fehlermeldung = ""
                IsError = False
            End If
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub

    Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
        Pruefen()
        MyBase.OnValidating(e)
    End Sub

    Protected Overrides Sub OnEditValueChanged(ByVal e As EventArgs)
        ' Once the control has raised its own error, every change is checked again, so ticking the
        ' box clears the mark at once instead of waiting for Validating.
        If m_bEigenerFehler Then Pruefen()
        MyBase.OnEditValueChanged(e)
    End Sub
#End Region

#Region "Sperren"
    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        If Not Enabled Then
            ' The box is unchecked before the re-check. Because Enabled is now False, Pruefen
            ' finds no error and clears the control's own mark.
            If KillCheckByDisabling AndAlso Checked Then Checked = False
            If m_bEigenerFehler Then Pruefen()
        End If
        MyBase.OnEnabledChanged(e)
    End Sub
#End Region

End Class

''' <summary>
''' Erzeugung und Ereignistypen des Interessenten-Steuerelements, dazu die Altersprüfung des
''' Geburtsdatums.
''' </summary>
Partial Public Class ucInteressent

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer
    Private m_bInteressentenVerwaltung As Boolean

    Public Delegate Sub NameChangedEventHandler()
    Public Delegate Sub LastschriftChangedEventHandler()
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Der Antragsteller muss zwischen 18 und 65 Jahre alt sein; ein leeres Datum ist kein Fehler.
    ''' </summary>
    Private Sub dtmGeburtsdatum_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtmGeburtsdatum.Validating
        If Not IsDate(dtmGeburtsdatum.EditValue) Then Exit Sub

        Dim dGeburtsdatum As Date = CDate(dtmGeburtsdatum.EditValue)
        Dim sFehler As String = ""
        If dGeburtsdatum.AddYears(18) > Today Then
            sFehler = MSG_ERR_18
        ElseIf dGeburtsdatum.AddYears(66) <= Today Then
            sFehler = MSG_ERR_65
        End If
        If sFehler <> "" Then
            RentadorMsgBox(sFehler, MsgBoxStyle.Exclamation)
            e.Cancel = True
        End If
    End Sub

    ''' <summary>Ein gesuchter oder erfasster Beitragszahler ist eine andere Person als der Versicherungsnehmer.</summary>
    Private Sub BeitragszahlerAbweichend()
        cmbBeitragszahler.SelectedIndex = 1
    End Sub

End Class

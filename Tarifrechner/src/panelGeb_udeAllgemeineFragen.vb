' A user control that holds grouped radio, text, label and picture controls and keeps a contract
' start date and end date consistent. Validating a date editor checks it against today, against
' the other date and against a maximum term. A failed check shows a message, marks the editor and
' cancels the focus change. After a start date passes, CalcVertragsende derives the end date from
' the duration option, and the Laufzeit event reports two flags computed from the dates. IsLoading
' suppresses both validators while values are filled in programmatically.
Partial Public Class panelGebäudeAllgemeineFragen
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grp04AngabenFeuer As genGroupBox
    Friend WithEvents opt04_1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GenLabel12 As genLabel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents grp05AngabenLeitungswasser As genGroupBox
    Friend WithEvents opt05_1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lbl05_1 As genLabel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents grp06AngabenSturm As genGroupBox
    Friend WithEvents txt06_4 As genTextEdit
    Friend WithEvents GenLabel15 As genLabel
    Friend WithEvents txt06_2 As genTextEdit
    Friend WithEvents GenLabel16 As genLabel
    Friend WithEvents opt06_3 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents opt06_1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GenLabel17 As genLabel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel18 As genLabel
    Friend WithEvents grp07AngabenElementar As genGroupBox
    Friend WithEvents opt07_1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents opt07_2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GenLabel19 As genLabel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel20 As genLabel
    ''' <summary>
    ''' The ToolTipController and ErrorProvider are shared by the panel's editors rather than owned
    ''' by one control.
    ''' </summary>
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider

    ''' <summary>
    ''' Laufzeit is raised with two arguments in order: the Laufzeitrabatt flag and then the
    ''' LaufzeitBis12Monate flag. Every raise in this class uses that order.
    ''' </summary>
    Public Event Zahlweise As ZahlweiseEventHandler
    Public Event Laufzeit As LaufzeitEventHandler
    Public Event AnlagenNotOK As AnlagenNotOKEventHandler

    ''' <summary>
    ''' Setting this to True makes both Validating handlers exit at once, so loading stored dates
    ''' raises no message boxes and recomputes no end date there.
    ''' </summary>
    Public Property IsLoading() As Boolean
        Get
            Return bIsLoading
        End Get
        Set(ByVal Value As Boolean)
            bIsLoading = Value
        End Set
    End Property

    ''' <summary>
    ''' WinForms raises Validated only when Validating was not cancelled, so the end date is
    ''' recomputed only after the start date passes every check.
    ''' </summary>
    Private Sub dtmVertragsbeginn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtmVertragsbeginn.Validated
        CalcVertragsende()
    End Sub
    ''' <summary>
    ''' With both dates set, the flag is True when the term is at least three years: an end exactly
    ''' three years after the start fails the &gt; test and returns True. Without two dates, the
    ''' flag falls back to the second duration option.
    ''' </summary>
    Public ReadOnly Property Laufzeitrabatt() As Boolean
        Get
            Dim DatumBis As Date
            Dim DatumVon As Date

            If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
                DatumVon = dtmVertragsbeginn.EditValue
                DatumBis = dtmVertragsende.EditValue

                If DatumVon.AddYears(3) > DatumBis Then
                    Return False
                Else
                    Return True
                End If
            Else
                If optVertragsdauer.SelectedIndex = 1 Then
                    Return True
                Else
                    Return False
                End If
            End If

        End Get
    End Property
    ''' <summary>
    ''' True only when the end is at most one year after the start, with exactly one year counting.
    ''' There is no fallback to the duration option: a missing date yields False.
    ''' </summary>
    Public ReadOnly Property LaufzeitBis12Monate() As Boolean
        Get
            Dim DatumBis As Date
            Dim DatumVon As Date

            If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
                DatumVon = dtmVertragsbeginn.EditValue
                DatumBis = dtmVertragsende.EditValue

                If DatumVon.AddYears(1) >= DatumBis Then
                    Return True
                Else
                    Return False
                End If
            Else
            End If

            Return False
        End Get
    End Property

    ''' <summary>
    ''' Clearing the start date also clears the end date, and the Laufzeit event fires in every
    ''' case.
    ''' </summary>
    Private Sub CalcVertragsende()

        If Not IsDate(dtmVertragsbeginn.EditValue) Then
            dtmVertragsende.EditValue = Nothing
        Else
            Dim beg As Date = CDate(dtmVertragsbeginn.EditValue)

            Try
                ' For Modell 2 or 3, the end date is left as the user entered it. Only other
                ' models derive the end date from the option.
                If Modell = 2 Then

                ElseIf Modell = 3 Then

                Else
                    ' Option 0 gives a one-year term and option 1 a three-year term. Any other
                    ' index leaves the current end date unchanged.
                    If optVertragsdauer.SelectedIndex = 0 Then
                        dtmVertragsende.EditValue = beg.AddYears(1)
                    ElseIf optVertragsdauer.SelectedIndex = 1 Then
                        dtmVertragsende.EditValue = beg.AddYears(3)
                    End If
                End If
            Catch ex As Exception
            End Try
        End If
        RaiseEvent Laufzeit(Laufzeitrabatt, LaufzeitBis12Monate)
    End Sub

    ''' <summary>
    ''' This handler sets the end date from the option before the checks run, so DatumValid and
    ''' LaufzeitValid compare against the derived end. Unlike CalcVertragsende, it does this
    ''' regardless of Modell.
    ''' </summary>
    Private Sub dtmVertragsbeginn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtmVertragsbeginn.Validating
        If IsLoading Then Exit Sub
        If IsDate(dtmVertragsbeginn.EditValue) Then
            Dim beg As Date = CDate(dtmVertragsbeginn.EditValue)
            If optVertragsdauer.SelectedIndex = 0 Then
                dtmVertragsende.EditValue = beg.AddYears(1)
            ElseIf optVertragsdauer.SelectedIndex = 1 Then
                dtmVertragsende.EditValue = beg.AddYears(3)
            End If

            Dim DE As DevExpress.XtraEditors.DateEdit = sender
            Dim strMessage As String = ""

            ' The checks run in order and only the first failure is reported. The start must lie
            ' between today and today plus one year, inclusive.
            If beg < Today Then
                strMessage = "Vertragsbeginn kann nicht zurückdatiert werden!"
            ElseIf beg > Today.AddYears(1) Then
                strMessage = "Spätest möglicher Vertragsbeginn ist heute in einem Jahr!"
            ElseIf Not DatumValid() Then
                strMessage = "Ein Vertragsbeginn nach dem Vertragsende ist nicht zulässig!"
            ElseIf Not LaufzeitValid() Then
                strMessage = "Die maximal zulässige Laufzeit von 3 Jahren und 364 Tagen wird überschritten!"
            End If

            If strMessage <> "" Then
                RentadorMsgBox(strMessage, MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                DE.ErrorText = strMessage
                ' Widening the editor from 100 to 120 gives room for the error icon. The suffix
                ' label moves by the same 20 pixels, from 574 to 594, so it stays beside the
                ' editor.
                DE.Width = 120
                DE.ErrorText = strMessage
                ' Cancelling keeps focus in the editor and prevents Validated, so no end date is
                ' recomputed from an invalid start.
                e.Cancel = True
                sufVertragsbeginn.Left = 594
            Else
                DE.Width = 100
                DE.ErrorText = ""
                sufVertragsbeginn.Left = 574
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the event is raised here. A manually entered end date is never recomputed.
    ''' </summary>
    Private Sub dtmVertragsende_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtmVertragsende.Validated
        RaiseEvent Laufzeit(Laufzeitrabatt, LaufzeitBis12Monate)
    End Sub

    ''' <summary>
    ''' Lets the host re-request the flags, for example after setting dates while IsLoading
    ''' suppressed the handlers.
    ''' </summary>
    Public Sub CalcLaufzeitrabatt()
        RaiseEvent Laufzeit(Laufzeitrabatt, LaufzeitBis12Monate)
    End Sub

    ''' <summary>
    ''' The end date may not lie before today, and it is checked against the start date and the
    ''' maximum term. No upper bound relative to today applies.
    ''' </summary>
    Private Sub dtmVertragsende_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtmVertragsende.Validating
        If IsLoading Then Exit Sub
        If IsDate(dtmVertragsende.EditValue) Then
            Dim ende As Date = CDate(dtmVertragsende.EditValue)
            Dim DE As DevExpress.XtraEditors.DateEdit = sender
            Dim strMessage As String = ""

            If ende < Today Then
                strMessage = "Vertragsende kann nicht zurückdatiert werden!"
            ElseIf Not DatumValid() Then
                strMessage = "Ein Vertragsende vor dem Vertragsbeginn ist nicht zulässig!"
            ElseIf Not LaufzeitValid() Then
                strMessage = "Die maximal zulässige Laufzeit von 3 Jahren und 364 Tagen wird überschritten!"
            End If

            If strMessage <> "" Then
                RentadorMsgBox(strMessage, MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                DE.Width = 120
                DE.ErrorText = strMessage
                e.Cancel = True
                sufVertragsende.Left = 594
            Else
                DE.Width = 100
                sufVertragsende.Left = 574
                DE.ErrorText = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Read by CalcVertragsende to decide whether the end date is derived from the duration option.
    ''' </summary>
    Public Property Modell As Short

End Class

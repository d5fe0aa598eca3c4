' Drives a questionnaire panel of contract dates, duration, payment mode, an existing-contract
' number and numbered option questions laid out in stacked group boxes. ResetValues clears
' everything and reapplies defaults, ValidateAllgemeineFragen checks the required answers, and
' GetSaveXML and LoadFromXML write and read the same element names, so the two must be changed
' together. The four Angaben flags show or hide the hazard groups and decide which of their
' questions are validated. Any visibility, size or position change cascades through the ReLocate
' handlers so that each group sits directly below the one before it. Selection handlers enable
' dependent inputs and reset highlight colours as the user edits.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Partial Public Class panelGebäudeAllgemeineFragen
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Fails only when the end lies later than four years after the start minus one day; a start on
    ''' the first of a month allows an end up to the last day of the month four years on, and one
    ''' day more fails. If either field holds no date it passes, leaving empty fields to other
    ''' checks.
    ''' </summary>
    Private Function LaufzeitValid() As Boolean
        If (IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue)) Then
            Dim dtmBeginn As Date = dtmVertragsbeginn.EditValue
            Dim dtmEnde As Date = dtmVertragsende.EditValue
            If (dtmBeginn.AddYears(4).AddDays(-1) < dtmEnde) Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Fails only when the start is strictly later than the end, so equal dates pass; as above, a
    ''' missing date counts as valid.
    ''' </summary>
    Private Function DatumValid() As Boolean
        If (IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue)) Then
            Dim dtmBeginn As Date = dtmVertragsbeginn.EditValue
            Dim dtmEnde As Date = dtmVertragsende.EditValue
            If (dtmBeginn > dtmEnde) Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' The end date can be typed only for the third duration option; every other choice locks it
    ''' and lets CalcVertragsende fill it. UnHighlightAfterValidatedOptions handles the same event
    ''' as well.
    ''' </summary>
    Private Sub optVertragsdauer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optVertragsdauer.SelectedIndexChanged
        Me.dtmVertragsende.Enabled = (optVertragsdauer.SelectedIndex = 2)
        CalcVertragsende()
    End Sub

    ''' <summary>
    ''' Passes the selected index to subscribers, -1 meaning no selection.
    ''' </summary>
    Private Sub optZahlweise_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optZahlweise.SelectedIndexChanged
        RaiseEvent Zahlweise(optZahlweise.SelectedIndex)
    End Sub

    ''' <summary>
    ''' The contract-number box is editable only for the first option; the validation requires a
    ''' number in exactly that case.
    ''' </summary>
    Private Sub optVertrag_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optVertrag.SelectedIndexChanged
        Me.txtVertrag.Enabled = (optVertrag.SelectedIndex = 0)
    End Sub


    ''' <summary>
    ''' Setting SelectedIndex here raises the change handlers, so the dependent boxes follow: option
    ''' 1 for optVertrag disables txtVertrag, and -1 for opt06_1 and opt06_3 disables txt06_2 and
    ''' txt06_4.
    ''' </summary>
    Public Sub ResetValues()

        optVertragsdauer.SelectedIndex = 0
        dtmVertragsbeginn.EditValue = Nothing
        dtmVertragsende.EditValue = Nothing
        optZahlweise.SelectedIndex = 0
        optVertrag.SelectedIndex = 1
        txtVertrag.ResetValue()

        ' -1 clears the radio groups so that they count as unanswered in ValidateAllgemeineFragen.
        opt02_1.SelectedIndex = -1
        opt02_2.SelectedIndex = -1
        opt02_3.SelectedIndex = -1
        opt02_4.SelectedIndex = -1
        opt04_1.SelectedIndex = -1
        opt05_1.SelectedIndex = -1
        opt06_1.SelectedIndex = -1
        txt06_2.EditValue = Nothing
        opt06_3.SelectedIndex = -1
        txt06_4.EditValue = Nothing
        opt07_1.SelectedIndex = -1
        opt07_2.SelectedIndex = -1

        txtVereinbarung1.ResetValue()
        txtVereinbarung2.ResetValue()


        ' Going through the property setters hides each hazard group and relocates the groups
        ' below it; the AngabenST setter stores False whatever it gets.
        AngabenFE = False
        AngabenLW = False
        AngabenST = False
        AngabenElem = False

        ' Must run after the clears above: it puts back today's start, the first duration option,
        ' an end one year later and the first payment option, so a reset form is never left
        ' without dates.
        SetDefault()
        ' Runs last so that colours changed by the handlers fired during the reset end up neutral.
        UnHighlightAfterReset()
    End Sub

    ''' <summary>
    ''' The end is set directly to one year after today instead of going through CalcVertragsende.
    ''' </summary>
    Public Sub SetDefault()
        dtmVertragsbeginn.EditValue = Today
        optVertragsdauer.SelectedIndex = 0
        dtmVertragsende.EditValue = Today.AddYears(1)
        optZahlweise.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Every check passes its condition and control to SetValidationError and ANDs the result into
    ''' the return value. Because the call is the left operand of a non-short-circuit And, every
    ''' check runs even after an earlier failure, and the result is True only if all of them passed.
    ''' </summary>
    Public Function ValidateAllgemeineFragen(ByVal bFilialen As Boolean, ByVal iAnzFilialen As Short, ByVal bAntragsprozess As Boolean, ByVal bAnfragepflicht As Boolean) As Boolean

        'Pflichtangaben prüfen
        ValidateAllgemeineFragen = True
        '*************************************************
        'Vertragsbeginn nicht besetzt
        If (dtmVertragsbeginn.Text = "") Then
            ' An empty start is not an error: SetDefault refills it and also overwrites the
            ' duration, end date and payment mode.
            Call SetDefault()
        End If


        'Vertragsende nicht besetzt
        ValidateAllgemeineFragen = SetValidationError(dtmVertragsende.Text = "" And dtmVertragsende.Enabled, dtmVertragsende) And ValidateAllgemeineFragen

        'Zahlweise
        ValidateAllgemeineFragen = SetValidationError(optZahlweise.SelectedIndex = -1, optZahlweise) And ValidateAllgemeineFragen

        'Bestandsvertrag
        ValidateAllgemeineFragen = SetValidationError(optVertrag.SelectedIndex = 0 And txtVertrag.Text = "", txtVertrag) And ValidateAllgemeineFragen

        '02.1
        ValidateAllgemeineFragen = SetValidationError(opt02_1.SelectedIndex = -1, opt02_1) And ValidateAllgemeineFragen
        '02.2
        ValidateAllgemeineFragen = SetValidationError(opt02_2.SelectedIndex = -1, opt02_2) And ValidateAllgemeineFragen
        '02.3
        ValidateAllgemeineFragen = SetValidationError(opt02_3.SelectedIndex = -1, opt02_3) And ValidateAllgemeineFragen
        '02.4
        ValidateAllgemeineFragen = SetValidationError(opt02_4.SelectedIndex = -1, opt02_4) And ValidateAllgemeineFragen


        '02.freie Vereibarungen
        ValidateAllgemeineFragen = SetValidationError(txtVereinbarung1.Text = "" And bAnfragepflicht And (ApplicationLevel <> 1), txtVereinbarung1) And ValidateAllgemeineFragen
        '01.8 Vereinbarungen
        ValidateAllgemeineFragen = SetValidationError(txtVereinbarung2.Text = "" And (opt02_2.SelectedIndex = 0 Or opt04_1.SelectedIndex = 0), txtVereinbarung2) And ValidateAllgemeineFragen

        '04.1
        If AngabenFE Then
            ' Asked only while the fire group is shown; after ResetValues this flag is False and
            ' the check is skipped.
            ValidateAllgemeineFragen = SetValidationError(opt04_1.SelectedIndex = -1, opt04_1) And ValidateAllgemeineFragen
        End If


        '05.1
        If AngabenLW Then
            ' AngabenLW already includes the over-50-years field in its getter; the answer is
            ' required only when both are True.
            If GebäudeAlterÜber50Jahre Then
                ValidateAllgemeineFragen = SetValidationError(opt05_1.SelectedIndex = -1, opt05_1) And ValidateAllgemeineFragen
            End If
        End If


        ' No questions are checked for this group; the AngabenST setter stores False, so the flag
        ' stays False after it has been set once.
        If AngabenST Then
        End If


        If AngabenElem Then

            '07_1
            ValidateAllgemeineFragen = SetValidationError(opt07_1.SelectedIndex = -1, opt07_1) And ValidateAllgemeineFragen
            '07_2
            ValidateAllgemeineFragen = SetValidationError(opt07_2.SelectedIndex = -1, opt07_2) And ValidateAllgemeineFragen

        End If


    End Function
    ''' <summary>
    ''' Wired to the text and date editors; any edit puts the control's background back to white.
    ''' sender is late bound, and the Try ignores a sender without a settable BackColor.
    ''' </summary>
    Private Sub UnHighlightAfterEditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtmVertragsbeginn.EditValueChanged,
                                        dtmVertragsende.EditValueChanged, txtVertrag.EditValueChanged, txtVereinbarung1.EditValueChanged, txtVereinbarung2.EditValueChanged,
                                        txt06_2.EditValueChanged, txt06_4.EditValueChanged

        Try
            sender.BackColor = Color.White
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same as above for the radio groups, which go back to transparent so the panel colour shows
    ''' through.
    ''' </summary>
    Private Sub UnHighlightAfterValidatedOptions(ByVal sender As Object, ByVal e As EventArgs) Handles optVertragsdauer.SelectedIndexChanged,
                                        optZahlweise.SelectedIndexChanged, opt02_1.SelectedIndexChanged, opt02_2.SelectedIndexChanged,
                                        opt02_3.SelectedIndexChanged, opt02_4.SelectedIndexChanged, opt04_1.SelectedIndexChanged,
                                        opt05_1.SelectedIndexChanged, opt06_1.SelectedIndexChanged, opt06_3.SelectedIndexChanged,
                                        opt07_1.SelectedIndexChanged, opt07_2.SelectedIndexChanged

        Try
            sender.BackColor = Color.Transparent
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Text editors get white and radio groups transparent, matching the two handlers above.
    ''' </summary>
    Private Sub UnHighlightAfterReset()

        Me.dtmVertragsbeginn.BackColor = Color.White
        Me.dtmVertragsende.BackColor = Color.White
        Me.txtVereinbarung1.BackColor = Color.White
        Me.txtVereinbarung2.BackColor = Color.White
        Me.optVertragsdauer.BackColor = Color.Transparent
        Me.optZahlweise.BackColor = Color.Transparent
        Me.txtVertrag.BackColor = Color.White
        Me.opt02_1.BackColor = Color.Transparent
        Me.opt02_2.BackColor = Color.Transparent
        Me.opt02_3.BackColor = Color.Transparent
        Me.opt02_4.BackColor = Color.Transparent
        Me.opt04_1.BackColor = Color.Transparent
        Me.opt05_1.BackColor = Color.Transparent
        Me.opt07_1.BackColor = Color.Transparent
        Me.opt07_2.BackColor = Color.Transparent

    End Sub


    ''' <summary>
    ''' Builds a flat string of sibling elements whose names must match the paths read in
    ''' LoadFromXML. If any export throws, the Try returns whatever has been concatenated up to that
    ''' point.
    ''' </summary>
    Public Function GetSaveXML() As String

        GetSaveXML = ""
        Try
            '01.1 Vertragsdauer
            GetSaveXML &= ExportValue("Vertragsdauer", optVertragsdauer)
            '01.1 Vertragsbeginn
            GetSaveXML &= ExportValue("Vertragsbeginn", dtmVertragsbeginn)
            '01.2 Vertragsende
            GetSaveXML &= String.Format("<{0}>{1}</{0}>", "Vertragsende", ParseAttributeValue(dtmVertragsende.EditValue))
            '01.3 Zahlweise
            GetSaveXML &= ExportValue("Zahlweise", optZahlweise)
            '01.4 Bestandsvertrag
            GetSaveXML &= ExportValue("Bestandsvertrag", optVertrag)
            '01.5 Vertragsnummer
            GetSaveXML &= ExportValue("Vertragsnummer", txtVertrag)
            '01.6 abweichende Betriebsart
            GetSaveXML &= ExportValue("AbweichendeBetriebsart", txtAbwBetriebsart)
            '01.7 besondere vereinbarungen
            GetSaveXML &= ExportValue("BesondereVereinbarungen", memoVereinbarungen)

            '02.1
            GetSaveXML &= ExportValue("Frage02_1", opt02_1)
            '02.2
            GetSaveXML &= ExportValue("Frage02_2", opt02_2)
            '02.3
            GetSaveXML &= ExportValue("Frage02_3", opt02_3)
            '02.4
            GetSaveXML &= ExportValue("Frage02_4", opt02_4)
            '04.1
            GetSaveXML &= ExportValue("Frage04_1", opt04_1)
            '05.1
            GetSaveXML &= ExportValue("Frage05_1", opt05_1)

            '06.1
            GetSaveXML &= ExportValue("Frage06_1", opt06_1)
            '06.2
            GetSaveXML &= ExportValue("Frage06_2", txt06_2)
            '06.3
            GetSaveXML &= ExportValue("Frage06_3", opt06_3)
            '06.4
            GetSaveXML &= ExportValue("Frage06_4", txt06_4)

            '07.1
            GetSaveXML &= ExportValue("Frage07_1", opt07_1)
            '07.2
            GetSaveXML &= ExportValue("Frage07_2", opt07_2)

            ' The two agreement boxes are saved under names that differ from their control names;
            ' LoadFromXML reads the same two names back.
            GetSaveXML &= ExportValue("VereinbarungBeitrag", txtVereinbarung1)
            GetSaveXML &= ExportValue("VereinbarungAnnahme", txtVereinbarung2)

        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' sBasenode is appended to a fixed root, so a non-empty value must end with a slash. On Error
    ''' with Resume Next skips any failing statement and moves on, so one bad or missing node does
    ''' not stop the rest, and IsLoading is still reset at the end.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        On Error GoTo L0
        ' Stays True for the whole load, including handlers fired by the assignments below.
        IsLoading = True
        ' Example: passing "Gebaeude/" yields paths like the root followed by
        ' "Gebaeude/Vertragsdauer".
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        '01.1 Vertragsdauer
        optVertragsdauer.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsdauer"))
        '01.2 Vertragsbeginn
        dtmVertragsbeginn.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsbeginn"))
        '01.3 Vertragsende
        dtmVertragsende.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsende"))

        ' The duration is restored before the dates so that it is already set when
        ' CalcVertragsende runs here for a missing end date.
        If dtmVertragsende.EditValue Is Nothing Then CalcVertragsende()

        If (dtmVertragsende.EditValue = "") Then
            CalcVertragsende()
        End If

        ' A saved start in the past is moved to today and the end is recomputed from it, so
        ' reloading an old record never keeps an expired start.
        If (dtmVertragsbeginn.EditValue < Today) Then
            dtmVertragsbeginn.EditValue = Today
            CalcVertragsende()
        End If
        'Zahlweise
        optZahlweise.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Zahlweise"))
        'Vertrag
        optVertrag.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Bestandsvertrag"))

        ' The number is set after optVertrag, whose handler has already enabled or disabled the
        ' box.
        txtVertrag.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsnummer"))

        '01.6 abweichende Betriebsart
        txtAbwBetriebsart.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AbweichendeBetriebsart"))

        '01.7 besondere vereinbarungen
        memoVereinbarungen.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "BesondereVereinbarungen"))

        '02.1
        opt02_1.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Frage02_1"))
        '02.2
        opt02_2.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Frage02_2"))
        '02.3
        opt02_3.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Frage02_3"))
        '02.4
        opt02_4.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Frage02_4"))

        '04.1
        opt04_1.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Frage04_1"))
        '05.1
        opt05_1.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Frage05_1"))
        '06.1
        opt06_1.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Frage06_1"))
        'txt06_1 frei
        '06.2
        txt06_2.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage06_2"))
        '06.3
        opt06_3.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Frage06_3"))
        '06.4
        txt06_4.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage06_4"))
        '07.1
        opt07_1.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Frage07_1"))
        '07.2
        opt07_2.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, sBasenode & "Frage07_2"))

        ' Read back from the two names written at the end of GetSaveXML.
        txtVereinbarung1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VereinbarungBeitrag"))
        txtVereinbarung2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VereinbarungAnnahme"))

        ' Reached on both the normal and the error path, since Resume Next continues with the
        ' following statements.
        IsLoading = False
        Exit Sub

L0:
        Resume Next
    End Sub

    ''' <summary>
    ''' Lets the host scroll its own container when the wheel is turned over a group box.
    ''' </summary>
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    ''' <summary>
    ''' Forwards the wheel from every group box, with the panel itself rather than the group as
    ''' sender; exceptions from subscribers are ignored.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp08Vereinbarungen.MouseWheel, grp00LaufzeitZahlweise.MouseWheel, grp02AllgAngaben.MouseWheel, _
                                    grp01WeitereAngaben.MouseWheel, grp03Unterversicherungsverzicht.MouseWheel, grp04AngabenFeuer.MouseWheel, grp05AngabenLeitungswasser.MouseWheel, grp06AngabenSturm.MouseWheel, grp07AngabenElementar.MouseWheel

        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try

    End Sub


#Region "Gefahrenklassen"

    ''' <summary>
    ''' Each flag starts True; its setter also shows or hides the group and relocates the groups
    ''' below it.
    ''' </summary>
    Private m_bAngabenFE As Boolean = True
    Public Property AngabenFE() As Boolean
        Get
            AngabenFE = m_bAngabenFE
        End Get
        Set(ByVal Value As Boolean)
            m_bAngabenFE = Value
            Me.grp04AngabenFeuer.Visible = Value
            ' Called directly because setting Visible to its current value raises no
            ' VisibleChanged, and the layout must still be recomputed.
            Call grp04AngabenFeuer_ReLocate(Nothing, Nothing)
        End Set
    End Property

    Private m_bAngabenLW As Boolean = True
    Public Property AngabenLW() As Boolean
        Get
            ' Reads True only when the stored flag and the over-50-years field are both True, so
            ' the validation and the layout both see the combined value.
            AngabenLW = m_bAngabenLW And m_bGebäudeAlterÜber50Jahre
        End Get
        Set(ByVal Value As Boolean)
            m_bAngabenLW = Value
            ' Visibility uses the same combination as the getter.
            Me.grp05AngabenLeitungswasser.Visible = Value And m_bGebäudeAlterÜber50Jahre
            Call grp05AngabenLeitungswasser_ReLocate(Nothing, Nothing)
        End Set
    End Property
    Private m_bAngabenST As Boolean = True
    Public Property AngabenST() As Boolean
        Get
            AngabenST = m_bAngabenST
        End Get
        Set(ByVal Value As Boolean)
            ' Any value stored here ends up False.
            Value = False 'Sturm/Hagel ist bei der Rentador NICHT Versicherbar
            m_bAngabenST = Value
            Me.grp06AngabenSturm.Visible = Value
            Call grp06AngabenSturm_ReLocate(Nothing, Nothing)
        End Set
    End Property
    Private m_bAngabenElem As Boolean = True
    Public Property AngabenElem() As Boolean
        Get
            AngabenElem = m_bAngabenElem
        End Get
        Set(ByVal Value As Boolean)
            m_bAngabenElem = Value
            Me.grp07AngabenElementar.Visible = Value
            Call grp07AngabenElementar_ReLocate(Nothing, Nothing)
        End Set
    End Property


    ''' <summary>
    ''' Layout chain: each ReLocate moves the next group's Top, which raises that group's
    ''' LocationChanged and its own ReLocate, continuing down to grp08Vereinbarungen.
    ''' </summary>
    Private Sub grp00LaufzeitZahlweise_ReLocate(ByVal sender As Object, ByVal e As EventArgs) _
                    Handles grp00LaufzeitZahlweise.VisibleChanged, grp00LaufzeitZahlweise.LocationChanged, grp00LaufzeitZahlweise.SizeChanged

        ' With bTEMP True the condition holds, so the next group is always placed below this one
        ' plus the gap.
        Dim bTEMP As Boolean = True

        If bTEMP Or grp00LaufzeitZahlweise.Visible Then
            Me.grp01WeitereAngaben.Top = grp00LaufzeitZahlweise.Top + grp00LaufzeitZahlweise.Height + ABSTAND_GRUPPEN
        Else
            Me.grp01WeitereAngaben.Top = grp00LaufzeitZahlweise.Top
        End If

    End Sub

    Private Sub grp01WeitereAngaben_ReLocate(ByVal sender As Object, ByVal e As EventArgs) _
                                Handles grp01WeitereAngaben.VisibleChanged, grp01WeitereAngaben.LocationChanged, grp01WeitereAngaben.SizeChanged

        Dim bTEMP As Boolean = True

        If bTEMP Or grp01WeitereAngaben.Visible Then
            Me.grp02AllgAngaben.Top = grp01WeitereAngaben.Top + grp01WeitereAngaben.Height + ABSTAND_GRUPPEN
        Else
            Me.grp02AllgAngaben.Top = grp01WeitereAngaben.Top
        End If

    End Sub

    Private Sub grp02AllgAngaben_ReLocate(ByVal sender As Object, ByVal e As EventArgs) _
                            Handles grp02AllgAngaben.VisibleChanged, grp02AllgAngaben.LocationChanged, grp02AllgAngaben.SizeChanged

        Dim bTEMP As Boolean = True

        If bTEMP Or grp02AllgAngaben.Visible Then
            Me.grp04AngabenFeuer.Top = grp02AllgAngaben.Top + grp02AllgAngaben.Height + ABSTAND_GRUPPEN
        Else
            Me.grp04AngabenFeuer.Top = grp02AllgAngaben.Top
        End If

    End Sub

    ''' <summary>
    ''' If fire sits at Top 300 with Height 120, water goes to 420 plus ABSTAND_GRUPPEN; when fire
    ''' is hidden, water takes Top 300 and fills its place.
    ''' </summary>
    Private Sub grp04AngabenFeuer_ReLocate(ByVal sender As Object, ByVal e As EventArgs) _
                                Handles grp04AngabenFeuer.VisibleChanged, grp04AngabenFeuer.LocationChanged, grp04AngabenFeuer.SizeChanged
        If AngabenFE Then
            Me.grp05AngabenLeitungswasser.Top = grp04AngabenFeuer.Top + grp04AngabenFeuer.Height + ABSTAND_GRUPPEN
        Else
            Me.grp05AngabenLeitungswasser.Top = grp04AngabenFeuer.Top
        End If
    End Sub

    Private Sub grp05AngabenLeitungswasser_ReLocate(ByVal sender As Object, ByVal e As EventArgs) _
                            Handles grp05AngabenLeitungswasser.VisibleChanged, grp05AngabenLeitungswasser.LocationChanged, grp05AngabenLeitungswasser.SizeChanged

        ' The gap is kept only when the water group is actually shown, which needs both flags.
        If AngabenLW And m_bGebäudeAlterÜber50Jahre Then
            Me.grp06AngabenSturm.Top = grp05AngabenLeitungswasser.Top + grp05AngabenLeitungswasser.Height + ABSTAND_GRUPPEN
        Else
            Me.grp06AngabenSturm.Top = grp05AngabenLeitungswasser.Top
        End If
    End Sub

    Private Sub grp06AngabenSturm_ReLocate(ByVal sender As Object, ByVal e As EventArgs) _
                            Handles grp06AngabenSturm.VisibleChanged, grp06AngabenSturm.LocationChanged, grp06AngabenSturm.SizeChanged
        ' AngabenST is False once it has been set, so the elementary group then takes the storm
        ' group's place.
        If AngabenST Then
            Me.grp07AngabenElementar.Top = grp06AngabenSturm.Top + grp06AngabenSturm.Height + ABSTAND_GRUPPEN
        Else
            Me.grp07AngabenElementar.Top = grp06AngabenSturm.Top
        End If
    End Sub

    Private Sub grp07AngabenElementar_ReLocate(ByVal sender As Object, ByVal e As EventArgs) _
                            Handles grp07AngabenElementar.VisibleChanged, grp07AngabenElementar.LocationChanged, grp07AngabenElementar.SizeChanged
        If AngabenElem Then
            Me.grp08Vereinbarungen.Top = grp07AngabenElementar.Top + grp07AngabenElementar.Height + ABSTAND_GRUPPEN
        Else
            Me.grp08Vereinbarungen.Top = grp07AngabenElementar.Top
        End If
    End Sub

#End Region

    ''' <summary>
    ''' The free-text box for 06.2 is editable only when the first option is chosen; ResetValues
    ''' disables it through this handler.
    ''' </summary>
    Private Sub opt06_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt06_1.SelectedIndexChanged
        Me.txt06_2.Enabled = (opt06_1.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' Same rule for 06.4, which depends on 06.3.
    ''' </summary>
    Private Sub opt06_3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt06_3.SelectedIndexChanged
        Me.txt06_4.Enabled = (opt06_3.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first because the tooltip setup below and the property
    ''' assignment use the controls it creates.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Die Tooltips initialisieren, anzeigen tun sie sich nur, wenn der zugehörige sichtbare 
        'Infozeichen vorliegt
        InitToolTipTexte()
        ' Set once the tooltips are in place.
        GebäudeAlterÜber50Jahre = False

    End Sub


    ''' <summary>
    ''' Only one info icon is set up; its long text is shown through the tooltip controller.
    ''' </summary>
    Private Sub InitToolTipTexte()

        Me.InitToolTipText(info03Unterversicherungsverzicht, _
                      "Ermittlung der Versicherungssumme/Unterversicherungsverzicht", _
                      "Unter einer der folgenden Voraussetzungen gewähren wir Unterversicherungsverzicht:<br>" & _
                      "- Vorlage und Akzeptanz eines Bausachverständigen-Gutachtens. <br>" & _
                      "- Zutreffende Angabe des Neuwertes des Gebäudes auch in Preisen eines anderen Jahres, " & _
                      "Umrechung der Versicherungssumme wird durch uns vorgenommen. <br>" & _
                      "- Wertermittlung nach m3-umbauter Raum mit den von der Rentador Versicherung AG zur Verfügung gestellten Wertermittlungsprogrammen. " & _
                      "Dieses Verfahren ist dann zu verwenden, wenn die Feststellung der Versicherungssumme 1914 durch eine der vorstehend genannten Methoden nicht angewendet wird. <br>" & _
                      "Grund- und Kellermauern sowie das Gebäudezubehör müssen in jedem Fall berücksichtigt werden. <br>" & _
                      "Sollten nach Gutachtenerstellung werterhöhende Ein-, An- oder Umbauten vorgenommen worden sein, sind die entsprechenden Werte anzugeben.")
    End Sub

    ''' <summary>
    ''' An empty text hides the info icon, so a tip is reachable only when text exists; sTemp is
    ''' passed empty to GetSuperTip.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As System.Windows.Forms.PictureBox, ByVal sTitel As String, ByVal sText As String)

        Dim sTemp As String = ""

        info.Visible = Not (sText = "")

        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sTemp))

    End Sub

    Private Sub opt02_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles opt02_1.SelectedIndexChanged

    End Sub

End Class

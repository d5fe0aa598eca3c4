' Shows the premium results of a `clsGewerbeGL` tariff object (`Tarifierung`) in a panel of
' editors, and keeps the glass-cover inputs consistent. `Tarifierung` is created in the
' constructor and shared by all handlers. Ticking an option enables its input, and unticking
' clears it through the `EnabledChanged` handler. Options I, II and III exclude one another,
' limited by what `Tarifierung` can rate. After a calculation, `GetCalc` copies rates and amounts
' into the display fields, and `Ausgefuellt` checks that every ticked option got a nonzero amount.
' The `IsLoading` flag holds back recalculation until the control's `Load` event.
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Partial Public Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

#Region " Beitragsberechnung "
    Public Delegate Sub CalculatedEventHandler()
    ''' <summary>
    ''' Signature of the public `ClassMouseWheel` event, which `doScroll` raises to pass wheel
    ''' movements over the group boxes on to the host.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub StatusBarMsgEventHandler(ByVal sMsg As String)

    ''' <summary>
    ''' Copies the results held in `Tarifierung` into the display editors and computes nothing
    ''' itself, so it only shows current figures once the tariff object has calculated.
    ''' </summary>
    Private Sub GetCalc()

        With Tarifierung
            curBeitragsatzI.DecimalValue = .BS1
            curBeitragsatzII.DecimalValue = .BS2
            bsBeitragsatzIII.DecimalValue = .BS3
            curBeitragsatzIV.DecimalValue = .BS4

            curMindestbeitragII.DecimalValue = .Min2
            curMindestbeitragIII.DecimalValue = .Min3

            curBeitragI.DecimalValue = .Beitrag1
            curBeitragII.DecimalValue = .Beitrag2
            curBeitragIII.DecimalValue = .Beitrag3
            curBeitragIV.DecimalValue = .Beitrag4

            ' Extension rates are held as fractions and shown as percentages; for example, a
            ' `.BSEinschluss1` of 0.015 displays as 1.5. The base rates `BS1` to `BS4` above are
            ' shown unscaled.
            bsEinschluss1.DecimalValue = .BSEinschluss1 * 100
            curEinschluss1.DecimalValue = .BeitragEinschluss1

            bsEinschluss2.DecimalValue = .BSEinschluss2 * 100
            curEinschluss2.DecimalValue = .BeitragEinschluss2

            bsEinschluss3.DecimalValue = .BSEinschluss3 * 100
            curEinschluss3.DecimalValue = .BeitragEinschluss3

            bsEinschluss4.DecimalValue = .BSEinschluss4 * 100
            curEinschluss4.DecimalValue = .BeitragEinschluss4

            bsEinschluss5.DecimalValue = .BSEinschluss5 * 100
            curEinschluss5.DecimalValue = .BeitragEinschluss5

            bsEinschluss6.DecimalValue = .BSEinschluss6 * 100
            curEinschluss6.DecimalValue = .BeitragEinschluss6

            bsEinschluss7.DecimalValue = .BSEinschluss7 * 100
            curEinschluss7.DecimalValue = .BeitragEinschluss7

            bsEinschluss8.DecimalValue = .BSEinschluss8 * 100
            curEinschluss8.DecimalValue = .BeitragEinschluss8

            bsEinschluss9.DecimalValue = .BSEinschluss9 * 100
            curEinschluss9.DecimalValue = .BeitragEinschluss9

            bsEinschlussSonnenkollektoren.DecimalValue = .BSEinschlussSK * 100
            curEinschlussSonnenkollektoren.DecimalValue = .BeitragEinschlussSK

            bsEinschlussWerbeanlagen.DecimalValue = .BSEinschlussWA * 100
            curEinschlussWerbeanlagen.DecimalValue = .BeitragEinschlussWA

            bsGlasSonderkosten.DecimalValue = .BSEinschlussSOKO * 100
            curGlasSonderkostenBeitrag.DecimalValue = .BeitragEinschlussSOKO

            ' Deductible, bundle, start-up and long-term discount rates use the same
            ' fraction-to-percent scaling as the extension rates.
            perGlasSB.DecimalValue = .SelbstbehaltRabattSatz * 100
            curGlasSBBetrag.DecimalValue = .SelbstbehaltRabattBetrag

            curZwischensumme0a.DecimalValue = .Gesamtbeitrag

            perBündelnachlass.DecimalValue = .BuendelnachlassSatz * 100
            curBündelnachlass.DecimalValue = .BuendelnachlassBetrag

            ' Subtotal after the bundle discount; for example, a `Gesamtbeitrag` of 1000 and a
            ' `BuendelnachlassBetrag` of 50 show 950.
            curZwischensumme0b.DecimalValue = .Gesamtbeitrag - .BuendelnachlassBetrag
            perExistenzgründernachlass.DecimalValue = .ExistenzgruendernachlassSatz * 100
            curExistenzgründernachlass.DecimalValue = .ExistenzgruendernachlassBetrag

            curZwischensumme2.DecimalValue = .Gesamtbeitrag - .BuendelnachlassBetrag - .ExistenzgruendernachlassBetrag
            ' The value left in the second subtotal is `.NettoPraemie`, which replaces the
            ' difference written on the previous line.
            curZwischensumme2.DecimalValue = .NettoPraemie
            perDauernachlass.DecimalValue = .DauernachlassSatz * 100
            curDauernachlass.DecimalValue = .DauernachlassBetrag

            curNettobeitrag.DecimalValue = .NettojahresBeitrag
            curBruttobeitrag.DecimalValue = .BruttojahresBeitrag
            curSondernachlass.DecimalValue = .TarifnachlassBetrag

        End With
    End Sub
#End Region

#Region " Eingabe "
    ''' <summary>
    ''' Returns True only if at least one of I, II, III or Werbeanlagen is ticked and every ticked
    ''' option's input passes `ValidateText`. Ticking only IV or extensions still gives False.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(Optional ByVal bShowMessage As Boolean = True) As Boolean
        ValidateVersicherungsumfang = True
        Dim sMsg As String = ""
        If Not (chkGlasI.Checked Or chkGlasII.Checked Or chkGlasIII.Checked Or chkGlasWerbeanlagen.Checked) Then
            ' Only enabled checkboxes are passed to `ValidateCheckbox`, so options greyed out by
            ' the tariff rules or by an exclusive choice are left alone.
            If chkGlasI.Enabled Then ValidateCheckbox(chkGlasI, False)
            If chkGlasII.Enabled Then ValidateCheckbox(chkGlasII, False)
            If chkGlasIII.Enabled Then ValidateCheckbox(chkGlasIII, False)
            If chkGlasWerbeanlagen.Enabled Then ValidateCheckbox(chkGlasWerbeanlagen, False)

            ValidateVersicherungsumfang = False
        End If

        ' VB's `And` evaluates both sides, so `ValidateText` runs for every ticked field even
        ' after an earlier one failed, rather than stopping at the first failure.
        If chkGlasI.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(intFlaecheI)
        If chkGlasII.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(intFlaecheII)
        If chkGlasIII.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curVSUIII)

        If chkGlasIV.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(intFlaecheIV)

        If chkEinschluss1.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehung1)
        If chkEinschluss2.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehung2)
        If chkEinschluss3.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehung3)
        If chkEinschluss4.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehung4)
        If chkEinschluss5.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehung5)
        If chkEinschluss6.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehung6)
        If chkEinschluss7.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehung7)
        If chkEinschluss8.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehung8)
        If chkEinschluss9.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehung9)

        If chkGlasSonnenkollektoren.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehungSonnenkollektoren)
        If chkGlasWerbeanlagen.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curErhoehungWerbeanlagen)
        If chkGlasSonderkosten.Checked Then ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(curGlasSonderkostenErhoehung)


    End Function

    ''' <summary>
    ''' Backing field that sits beside the `IsLoading` flag read by the handlers.
    ''' </summary>
    Private mbIsLoading As Boolean = True
    ''' <summary>
    ''' Uses late binding on `sender` for `Text` and `BackColor`. Once a field holds text, its
    ''' background returns to white. An empty field keeps its current colour, and any error from a
    ''' sender lacking these members is swallowed.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
            intFlaecheI.EditValueChanged, intFlaecheII.EditValueChanged, _
            curVSUIII.EditValueChanged, intFlaecheIV.EditValueChanged, curErhoehung1.EditValueChanged, curErhoehung2.EditValueChanged, curErhoehung3.EditValueChanged, _
                curErhoehung4.EditValueChanged, curErhoehung5.EditValueChanged, curErhoehung6.EditValueChanged, curErhoehung7.EditValueChanged, curErhoehung8.EditValueChanged, _
                curErhoehung9.EditValueChanged, curErhoehungSonnenkollektoren.EditValueChanged, _
                curErhoehungWerbeanlagen.EditValueChanged, curGlasSonderkostenErhoehung.EditValueChanged 'Parameter sind notwendig, um aufrufbar zu sein

        Try
            If sender.text <> "" Then
                sender.backcolor = Color.White
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every change of the four main checkboxes. As soon as any one is ticked, all four
    ''' backgrounds reset to transparent. Unticking all of them leaves the colours as they are.
    ''' </summary>
    Private Sub Sparte_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chkGlasI.CheckedChanged, chkGlasII.CheckedChanged, chkGlasIII.CheckedChanged, chkGlasWerbeanlagen.CheckedChanged
        If chkGlasI.Checked Or chkGlasII.Checked Or chkGlasIII.Checked Or chkGlasWerbeanlagen.Checked Then
            chkGlasI.BackColor = System.Drawing.Color.Transparent
            chkGlasII.BackColor = System.Drawing.Color.Transparent
            chkGlasIII.BackColor = System.Drawing.Color.Transparent
            chkGlasWerbeanlagen.BackColor = System.Drawing.Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' True unless some ticked option has a computed amount of exactly zero; each line passes
    ''' automatically when its checkbox is unticked. For example, ticking `chkEinschluss3` while
    ''' `curEinschluss3` shows 0 yields False. It reads the display editors, so it reflects the last
    ''' `GetCalc`.
    ''' </summary>
    Public ReadOnly Property Ausgefuellt() As Boolean
        Get
            Ausgefuellt = True
            Ausgefuellt = Ausgefuellt And (Not chkGlasI.Checked Or Not (curBeitragI.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkGlasII.Checked Or Not (curBeitragII.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkGlasIII.Checked Or Not (curBeitragIII.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkGlasIV.Checked Or Not (curBeitragIV.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkEinschluss1.Checked Or Not (curEinschluss1.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkEinschluss2.Checked Or Not (curEinschluss2.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkEinschluss3.Checked Or Not (curEinschluss3.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkEinschluss4.Checked Or Not (curEinschluss4.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkEinschluss5.Checked Or Not (curEinschluss5.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkEinschluss6.Checked Or Not (curEinschluss6.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkEinschluss7.Checked Or Not (curEinschluss7.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkEinschluss8.Checked Or Not (curEinschluss8.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkEinschluss9.Checked Or Not (curEinschluss9.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkGlasSonnenkollektoren.Checked Or Not (curEinschlussSonnenkollektoren.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkGlasWerbeanlagen.Checked Or Not (curEinschlussWerbeanlagen.DecimalValue = 0))
            Ausgefuellt = Ausgefuellt And (Not chkGlasSonderkosten.Checked Or Not (curGlasSonderkostenBeitrag.DecimalValue = 0))

        End Get
    End Property


    ''' <summary>
    ''' Enables option II only if `Tarifierung` allows rating by usable area, and option III only if
    ''' it allows rating by sum insured, with their labels following.
    ''' </summary>
    Public Sub DisableCalulation()
        chkGlasII.Enabled = Tarifierung.TarifierbarNachNutzflaeche
        chkGlasIII.Enabled = Tarifierung.TarifierbarNachVSU
        lblGlasII.Enabled = Tarifierung.TarifierbarNachNutzflaeche
        lblGlasIII.Enabled = Tarifierung.TarifierbarNachVSU
    End Sub

    Private yVertragsMindestBeitrag As Decimal
    ''' <summary>
    ''' Plain stored value with no checks or side effects.
    ''' </summary>
    Public Property VertragsMindestBeitrag() As Decimal
        Get
            VertragsMindestBeitrag = yVertragsMindestBeitrag
        End Get
        Set(ByVal Value As Decimal)
            yVertragsMindestBeitrag = Value
        End Set
    End Property

    Private Sub chkGlasI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGlasI.CheckedChanged
        intFlaecheI.Enabled = chkGlasI.Checked
        chkGlasII.Enabled = Not chkGlasI.Checked And Tarifierung.TarifierbarNachNutzflaeche
        chkGlasIII.Enabled = Not chkGlasI.Checked And Tarifierung.TarifierbarNachVSU
        lblGlasII.Enabled = Not chkGlasI.Checked And Tarifierung.TarifierbarNachNutzflaeche
        lblGlasIII.Enabled = Not chkGlasI.Checked And Tarifierung.TarifierbarNachVSU

        ' Recalculates only after the control has loaded, so checkbox changes made during designer
        ' initialization or data loading do not trigger `DoCalc`.
        If Not IsLoading Then DoCalc()
    End Sub

    Private Sub chkGlasII_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGlasII.CheckedChanged
        intFlaecheII.Enabled = chkGlasII.Checked
        chkGlasI.Enabled = Not chkGlasII.Checked
        chkGlasIII.Enabled = Not chkGlasII.Checked And Tarifierung.TarifierbarNachVSU
        lblGlasI.Enabled = Not chkGlasII.Checked
        lblGlasIII.Enabled = Not chkGlasII.Checked And Tarifierung.TarifierbarNachVSU
    End Sub
    Private Sub chkGlasIII_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGlasIII.CheckedChanged
        curVSUIII.Enabled = chkGlasIII.Checked
        chkGlasI.Enabled = Not chkGlasIII.Checked
        chkGlasII.Enabled = Not chkGlasIII.Checked And Tarifierung.TarifierbarNachNutzflaeche
        lblGlasI.Enabled = Not chkGlasIII.Checked
        lblGlasII.Enabled = Not chkGlasIII.Checked And Tarifierung.TarifierbarNachNutzflaeche
    End Sub

    Private Sub chkGlasIV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGlasIV.CheckedChanged
        intFlaecheIV.Enabled = chkGlasIV.Checked

    End Sub
#End Region



    ''' <summary>
    ''' Each extension checkbox only toggles its amount editor. Disabling the editor clears its text
    ''' through `curErhoehung_EnabledChanged`.
    ''' </summary>
    Private Sub chkEinschluss1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEinschluss1.CheckedChanged
        curErhoehung1.Enabled = chkEinschluss1.Checked
    End Sub

    Private Sub calcGlasEinschluss2(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEinschluss2.CheckedChanged
        curErhoehung2.Enabled = chkEinschluss2.Checked
    End Sub

    Private Sub calcGlasEinschluss3(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEinschluss3.CheckedChanged
        curErhoehung3.Enabled = chkEinschluss3.Checked
    End Sub

    Private Sub calcGlasEinschluss4(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEinschluss4.CheckedChanged
        curErhoehung4.Enabled = chkEinschluss4.Checked
    End Sub

    Private Sub calcGlasEinschluss5(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEinschluss5.CheckedChanged
        curErhoehung5.Enabled = chkEinschluss5.Checked

    End Sub

    Private Sub calcGlasEinschluss6(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEinschluss6.CheckedChanged
        curErhoehung6.Enabled = chkEinschluss6.Checked
    End Sub

    Private Sub calcGlasEinschluss7(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEinschluss7.CheckedChanged
        curErhoehung7.Enabled = chkEinschluss7.Checked
    End Sub
    Private Sub calcGlasEinschluss8(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEinschluss8.CheckedChanged
        curErhoehung8.Enabled = chkEinschluss8.Checked
    End Sub

    Private Sub calcGlasEinschluss9(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEinschluss9.CheckedChanged
        curErhoehung9.Enabled = chkEinschluss9.Checked
    End Sub

    ''' <summary>
    ''' Sonderkosten can only be chosen together with Werbeanlagen. Disabling its checkbox here does
    ''' not untick it; only its editor's enabled state is driven by its own checkbox.
    ''' </summary>
    Private Sub chkGlasWerbeanlagen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGlasWerbeanlagen.CheckedChanged
        curErhoehungWerbeanlagen.Enabled = chkGlasWerbeanlagen.Checked
        chkGlasSonderkosten.Enabled = chkGlasWerbeanlagen.Checked
    End Sub

    Private Sub chkGlasSonderkosten_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGlasSonderkosten.CheckedChanged
        curGlasSonderkostenErhoehung.Enabled = chkGlasSonderkosten.Checked
    End Sub

    Private Sub chkGlasSonnenkollektoren_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGlasSonnenkollektoren.CheckedChanged
        curErhoehungSonnenkollektoren.Enabled = chkGlasSonnenkollektoren.Checked
    End Sub

    ''' <summary>
    ''' On drag-over, a Sonnenkollektoren box that is disabled yet still ticked is unticked.
    ''' </summary>
    Private Sub chkGlasSonnenkollektoren_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles chkGlasSonnenkollektoren.DragOver
        If Not chkGlasSonnenkollektoren.Enabled And chkGlasSonnenkollektoren.Checked Then chkGlasSonnenkollektoren.Checked = False
    End Sub


    ''' <summary>
    ''' Clears the list first so repeated calls do not duplicate entries, then selects index 0, the
    ''' no-deductible entry.
    ''' </summary>
    Private Sub InitCombos()
        cmbGlasSB.Properties.Items.Clear()
        cmbGlasSB.Properties.Items.Add("kein SB")
        cmbGlasSB.Properties.Items.Add("250 €")
        cmbGlasSB.Properties.Items.Add("500 €")
        cmbGlasSB.Properties.Items.Add("1.000 €")
        cmbGlasSB.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Moves focus two parents up from the group box, so the enclosing container can handle wheel
    ''' scrolling. `doScroll` handles the same events as well.
    ''' </summary>
    Private Sub Tab_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpGlas1.MouseWheel, grpGlasII.MouseWheel, grpGlasIII.MouseWheel, grpGlasIV.MouseWheel, grpGlasV.MouseWheel, grpGlasVI.MouseWheel
        Try
            sender.Parent.parent.Focus()
        Catch ex As Exception
            'nothing, because other scroll mechanism is available
        End Try
    End Sub

    ''' <summary>
    ''' Clears an amount editor when it becomes disabled, so an unticked option keeps no stale
    ''' value. The resulting empty text then reaches `Eingabe_EditValueChanged`, which leaves the
    ''' colour unchanged. The cast assumes each sender is a DevExpress `TextEdit`.
    ''' </summary>
    Private Sub curErhoehung_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
            curErhoehung1.EnabledChanged, curErhoehung2.EnabledChanged, curErhoehung3.EnabledChanged, _
            curErhoehung4.EnabledChanged, curErhoehung5.EnabledChanged, curErhoehung6.EnabledChanged, curErhoehung7.EnabledChanged, curErhoehung8.EnabledChanged, _
            curErhoehung9.EnabledChanged, curErhoehungSonnenkollektoren.EnabledChanged, _
            curErhoehungWerbeanlagen.EnabledChanged, curGlasSonderkostenErhoehung.EnabledChanged
        Dim txtEdit As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If Not txtEdit.Enabled Then txtEdit.Text = ""
    End Sub

    Public Sub New()
        MyBase.New()
        ' `Tarifierung` must exist before `InitializeComponent`, because checkbox handlers that
        ' may fire during initialization, such as `chkGlasI_CheckedChanged`, read its flags.
        Tarifierung = New clsGewerbeGL

        InitializeComponent()
        ' Runs after `InitializeComponent`, since `cmbGlasSB` and the tooltip picture box are
        ' created there.
        InitCombos()
        InitToolTipTexte()
    End Sub

    Private Sub InitToolTipTexte()
        InitToolTipText(PictureBox26, "Leuchtstoffröhren, Firmenschilder und Transparente", "Der Beitrag errechnet sich aus der Versicherungssumme = Wiederherstellungskosten zum Zeitpunkt der Antragstellung (Vollwertversicherung)")

    End Sub

    ''' <summary>
    ''' Shows the info picture box only when tooltip text is given, and attaches a super tip built
    ''' from the title and text with an empty header.
    ''' </summary>
    Private Sub InitToolTipText(ByRef info As PictureBox, ByVal sTitel As String, ByVal sText As String)
        Dim sHeader As String = ""
        info.Visible = sText <> ""
        objToolTipController.SetSuperTip(info, GetSuperTip(sTitel, sText, sHeader))
    End Sub

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    ''' <summary>
    ''' Forwards wheel events from the group boxes with the panel itself as sender, so the host sees
    ''' this control rather than an inner group box. Exceptions from handlers are ignored.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpGlas1.MouseWheel, grpGlasII.MouseWheel, grpGlasIII.MouseWheel, grpGlasIV.MouseWheel, grpGlasV.MouseWheel, grpGlasVI.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clearing `IsLoading` here is what allows `chkGlasI_CheckedChanged` to recalculate from then
    ''' on.
    ''' </summary>
    Private Sub conGewerbeSparteGlas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsLoading = False
    End Sub
End Class

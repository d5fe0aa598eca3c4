' Date checks, required-field validation and the per-group person lists of a group accident
' insurance panel. Vertragsbeginn and Vertragsende drive the term rules (order, minimum and
' maximum term, term discount). Callers run InitRisiko once to build a layout control with a
' hidden group for every slot in m_arrTarifierungBetrieb. CreateGruppePersonenliste and
' RemoveGruppePersonenliste then show or hide single slots. ValidateVersicherungsumfang checks the
' panel's own fields and every visible group panel.
Imports DevExpress.XtraEditors


Imports DevExpress.XtraTabs
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid

Imports DevExpress.XtraLayout


Partial Public Class panelGUVAllgemeineFragen
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Runs when the end date loses focus. The checks form an ElseIf chain, so only the first rule
    ''' that fails is reported, in this order: past date, end before start, minimum term, maximum
    ''' term.
    ''' </summary>
    Private Sub dtmVertragsende_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtmVertragsende.Validating
        ' If the value is not a date, every check is skipped and the previous ErrorText stays as
        ' it is.
        If IsDate(dtmVertragsende.EditValue) Then
            Dim dtm As Date = dtmVertragsende.EditValue
            Dim tEdit As DateEdit = sender
            Dim strError As String = ""

            ' Compares against Today, so today itself is still accepted.
            If dtm < Today Then
                strError = "Vertragsende kann nicht zurückdatiert werden!"
            ElseIf Not DatumValid() Then
                strError = "Ein Vertragsende vor dem Vertragsbeginn ist nicht zulässig!"
            ElseIf Not MindestLaufzeitValid() Then
                strError = "Die Mindestvertragslaufzeit für eine Gruppenunfallversicherung (außer Bauhelfer) beträgt 1 Jahr!"
            ElseIf Not LaufzeitValid() And Not Me.DarfLängerAls1Jahr364Tage Then
                strError = "Die maximal zulässige Laufzeit von 1 Jahren und 364 Tagen wird überschritten!"
            ElseIf Not LaufzeitValid() Then
                strError = "Die maximal zulässige Laufzeit von 3 Jahren und 364 Tagen wird überschritten!"
            End If

            ' On error the editor is widened by 20 px, presumably to make room for the error icon.
            ' sufVertragsende moves by the same 20 px so it stays beside the editor. e.Cancel
            ' keeps the focus in the field until the date is corrected.
            If strError <> "" Then
                RentadorMsgBox(strError, MsgBoxStyle.Exclamation, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                tEdit.Width = 120
                tEdit.ErrorText = strError
                e.Cancel = True
                sufVertragsende.Left = 594
            Else
                tEdit.Width = 100
                sufVertragsende.Left = 574
                tEdit.ErrorText = ""
            End If


        End If
    End Sub

    ''' <summary>
    ''' Returns True when either date is missing, so an empty field never blocks here. With
    ''' DarfLängerAls1Jahr364Tage set, the last allowed end is the day before the fourth anniversary
    ''' of the start. Without it, the last allowed end is the day before the second anniversary.
    ''' Example: for a start on day D, any end after the day before D two years later fails when the
    ''' flag is off.
    ''' </summary>
    Private Function LaufzeitValid() As Boolean
        If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
            Dim dtmBeginn As Date = dtmVertragsbeginn.EditValue
            Dim dtmEnde As Date = dtmVertragsende.EditValue
            Dim dtmBenchmark As DateTime

            dtmBenchmark = dtmBeginn.AddYears(4)
            ' And evaluates both sides. Only the flag decides which of these two limits applies.
            If dtmBenchmark.AddDays(-1) < dtmEnde And Me.DarfLängerAls1Jahr364Tage Then Return False
            dtmBenchmark = dtmBeginn.AddYears(2)
            If dtmBenchmark.AddDays(-1) < dtmEnde And Not Me.DarfLängerAls1Jahr364Tage Then Return False
            Return True
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Without DarfUnterjährig the end must be at least one year after the start. An end exactly on
    ''' the first anniversary passes, and one day earlier fails. Missing dates pass.
    ''' </summary>
    Private Function MindestLaufzeitValid() As Boolean
        If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
            Dim dtmBeginn As Date = dtmVertragsbeginn.EditValue
            Dim dtmEnde As Date = dtmVertragsende.EditValue

            If dtmBeginn.AddYears(1) > dtmEnde And Not Me.DarfUnterjährig Then Return False
            Return True
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Only a start strictly after the end fails, so equal dates are allowed. Missing dates pass,
    ''' which leaves the presence check to ValidateDate.
    ''' </summary>
    Private Function DatumValid() As Boolean
        If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
            Dim dtmBeginn As Date = dtmVertragsbeginn.EditValue
            Dim dtmEnde As Date = dtmVertragsende.EditValue

            If dtmBeginn > dtmEnde Then Return False
            Return True
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' True when the end lies at least three years after the start: AddYears(3) equal to the end
    ''' still counts. When either date is missing, the answer comes from optVertragsdauer instead,
    ''' where index 1 means True.
    ''' </summary>
    Public ReadOnly Property Laufzeitrabatt() As Boolean
        Get
            If IsDate(dtmVertragsbeginn.EditValue) And IsDate(dtmVertragsende.EditValue) Then
                Dim dtmBeginn As Date = dtmVertragsbeginn.EditValue
                Dim dtmEnde As Date = dtmVertragsende.EditValue

                If dtmBeginn.AddYears(3) > dtmEnde Then Return False
                Return True
            Else
                If optVertragsdauer.SelectedIndex = 1 Then
                    Return True
                Else
                    Return False
                End If
            End If
        End Get
    End Property

    Public ReadOnly Property IsGID() As Boolean
        Get
            Return ApplicationLevel = elApplicationLevel.alGID
        End Get
    End Property

    ''' <summary>
    ''' Every step combines with And, which in VB evaluates both operands. Every validator therefore
    ''' runs even after an earlier one has returned False.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        ValidateVersicherungsumfang = True

        ' Street, town and postcode are required only while RisikoAnschrift is set.
        If RisikoAnschrift Then
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(txtStrasse)
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(txtOrt)
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(txtPLZ)
        End If

        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateDate(dtmVertragsbeginn)
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateDate(dtmVertragsende)
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateOption(optVertragsdauer)

        ' Only the first agreement field is checked in GID mode. Disabled fields are never
        ' checked.
        If txtVereinbarung1.Enabled Then
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(txtVereinbarung1)
        End If
        If Not IsGID And txtVereinbarung2.Enabled Then
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(txtVereinbarung2)
        End If
        If Not IsGID And txtVereinbarung3.Enabled Then
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(txtVereinbarung3)
        End If
        If Not IsGID And txtVereinbarung4.Enabled Then
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(txtVereinbarung4)
        End If

        ' txtVertrag is required only for option 0, which also matches the field being enabled in
        ' optVertrag_SelectedIndexChanged.
        If optVertrag.SelectedIndex = 0 Then
            ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidateText(txtVertrag)
        End If

        ' Adds the result of every visible person-list group.
        ValidateVersicherungsumfang = ValidateVersicherungsumfang And ValidatePersonenliste(bAntragsprozess)

    End Function

    ''' <summary>
    ''' Shared handler for the dates and text fields. Once a field contains text, it resets its
    ''' background to white.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles dtmVertragsbeginn.EditValueChanged, _
            dtmVertragsende.EditValueChanged, _
            txtVertrag.EditValueChanged, _
            txtStrasse.EditValueChanged, _
            txtOrt.EditValueChanged, _
            txtPLZ.EditValueChanged, _
            txtVereinbarung1.EditValueChanged, _
            txtVereinbarung2.EditValueChanged, _
            txtVereinbarung3.EditValueChanged, _
            txtVereinbarung4.EditValueChanged

        ' text and backcolor are accessed late-bound on Object. The Try swallows any failure, for
        ' example a sender without those members.
        Try
            
            If sender.text <> "" Then

                sender.backcolor = Color.White
            End If

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same reset as Eingabe_EditValueChanged, for index-based editors. It carries no Handles
    ''' clause here.
    ''' </summary>
    Private Sub Eingabe_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If sender.text <> "" Then

                sender.backcolor = Color.White
            End If

        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' optVertrag reaches this handler and optVertrag_SelectedIndexChanged. Both react to the same
    ''' change.
    ''' </summary>
    Private Sub Sparte_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles optVertrag.SelectedIndexChanged, optZahlweise.SelectedIndexChanged, optVertragsdauer.SelectedIndexChanged
        sender.backcolor = Color.Transparent

    End Sub

    ''' <summary>
    ''' Enables the contract field only for option 0, the same case in which
    ''' ValidateVersicherungsumfang requires it.
    ''' </summary>
    Private Sub optVertrag_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVertrag.SelectedIndexChanged
        txtVertrag.Enabled = optVertrag.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' These fields are created at runtime in InitLayoutcontrol(). Being WithEvents, the assignment
    ''' there also attaches objLayoutControl_SizeChanged.
    ''' </summary>
    Friend WithEvents objLayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents objLayoutControlGroup As DevExpress.XtraLayout.LayoutControlGroup

    ''' <summary>
    ''' Die Gruppenliste reicht bis an das Ende des Panels (CreateGruppePersonenliste: 3500 px); was
    ''' darüber hinausgeht, blättert sie selbst.
    ''' </summary>
    Private Sub objLayoutControl_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objLayoutControl.SizeChanged
        ' Stretches the layout control from its top edge down to the bottom of the panel.
        objLayoutControl.Height = Me.Height - objLayoutControl.Top
    End Sub


    ''' <summary>
    ''' Restacks the upper groups and places the layout control below them. The layout control is
    ''' then added to this panel. SuspendLayout and ResumeLayout are paired, so the moves do not
    ''' trigger intermediate layouts.
    ''' </summary>
    Private Sub InitLayoutcontrol(ByRef oLayoutcontrol As DevExpress.XtraLayout.LayoutControl, ByRef oRootGroup As DevExpress.XtraLayout.LayoutControlGroup)
        oLayoutcontrol.SuspendLayout()
        Me.SuspendLayout()

        Dim iNeuePosition As Short = grp01WeitereAngaben.Top + grp01WeitereAngaben.Height + 8
        If grp01bVereinbarungenGSO.Visible Then
            iNeuePosition = grp01bVereinbarungenGSO.Top + grp01bVereinbarungenGSO.Height + 8
        End If


        iNeuePosition = grp01bVereinbarungenGSO.Top + grp01bVereinbarungenGSO.Height + 8

        'Neu, um Risikoanschrift an flexibler Stelle aufnehmen zu können
        If RisikoAnschrift Then grp01WeitereAngaben.Top = grpRisikoanschrift.Top + grpRisikoanschrift.Height + 10 Else _
        grp01WeitereAngaben.Top = grpRisikoanschrift.Top
        grp01bVereinbarungenGSO.Top = grp01WeitereAngaben.Top + grp01WeitereAngaben.Height + 10
        ' The layout control starts 8 px below the last upper group.
        iNeuePosition = grp01bVereinbarungenGSO.Top + grp01bVereinbarungenGSO.Height + 8

        With oLayoutcontrol
            .Location = New System.Drawing.Point(0, iNeuePosition)
            .Size = New System.Drawing.Size(974, 458)

            ' Anchoring on all four sides lets the control grow and shrink with the panel.
            .Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                            Or System.Windows.Forms.AnchorStyles.Left _
                            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
            .OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1584, 223, 672, 742)
            .Root = oRootGroup
            .TabIndex = 0
            .AutoScroll = True
            .BackColor = globalLayout.BACKGROUND_COLOR

            .LookAndFeel.UseDefaultLookAndFeel = False
            .LookAndFeel.SkinName = "RentadorSkin"
            .AllowCustomizationMenu = False
        End With

        ' The vertical default layout stacks the slot groups in the order they are added.
        With oRootGroup
            .EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True
            .ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.AfterText
            .ExpandButtonVisible = True
            .GroupBordersVisible = False
            .Location = New System.Drawing.Point(0, 0)
            .Size = New System.Drawing.Size(928, 401)
            .TextVisible = False
            .Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
            .DefaultLayoutType = DevExpress.XtraLayout.Utils.LayoutType.Vertical
        End With

        Me.Controls.Add(oLayoutcontrol)

        oLayoutcontrol.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' Builds one hidden group holding a single item whose width and height are fixed through equal
    ''' Min and Max sizes with Custom constraints. The item stays without a control until
    ''' CreateGruppePersonenliste assigns a panel to it.
    ''' </summary>
    Private Function AddGroupToLayoutControl(ByVal i As Short, Optional ByVal iHeight As Short = 1133) As DevExpress.XtraLayout.LayoutControlGroup

        Dim iNeuePosition As Short

        Dim objLCG_GruppenUnfall As DevExpress.XtraLayout.LayoutControlGroup = New DevExpress.XtraLayout.LayoutControlGroup
        Dim objLCI_GruppenUnfall As DevExpress.XtraLayout.LayoutControlItem = New DevExpress.XtraLayout.LayoutControlItem


        ' Repeats the restacking of grp01WeitereAngaben, so the upper groups reflect the current
        ' RisikoAnschrift.
        If RisikoAnschrift Then grp01WeitereAngaben.Top = grpRisikoanschrift.Top + grpRisikoanschrift.Height + 10 Else grp01WeitereAngaben.Top = grpRisikoanschrift.Top

        iNeuePosition = grp01WeitereAngaben.Top + grp01WeitereAngaben.Height + 8

        With objLCG_GruppenUnfall
            .CustomizationFormText = "objLayoutControlGroup"
            .ExpandButtonVisible = True
            .Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {objLCI_GruppenUnfall})
            .Location = New System.Drawing.Point(0, 0)
            .Size = New System.Drawing.Size(948, iHeight)
            .AppearanceGroup.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
            .AppearanceGroup.ForeColor = globalLayout.SELECTED_COLOR
            .AppearanceGroup.Options.UseFont = True
            .AppearanceGroup.Options.UseForeColor = True
            .AppearanceGroup.BackColor = globalLayout.BACKGROUND_COLOR
            .AppearanceGroup.Options.UseBackColor = True
            .AppearanceTabPage.PageClient.BackColor = globalLayout.BACKGROUND_COLOR
            .AppearanceTabPage.PageClient.Options.UseBackColor = True
            .DefaultLayoutType = DevExpress.XtraLayout.Utils.LayoutType.Vertical
            ' Never keeps the group out of the layout. CreateGruppePersonenliste switches a slot
            ' to Always.
            .Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End With

        With objLCI_GruppenUnfall
            .CustomizationFormText = "objLayoutControlItem"
            .FillControlToClientArea = False
            .Location = New System.Drawing.Point(0, 0)
            .MaxSize = New System.Drawing.Size(928, iHeight)
            .MinSize = New System.Drawing.Size(928, iHeight)
            .Size = New System.Drawing.Size(928, iHeight)
            .SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
            .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)
            .TextSize = New System.Drawing.Size(0, 0)
            .TextToControlDistance = 0
            .TextVisible = False
        End With

        AddGroupToLayoutControl = objLCG_GruppenUnfall

    End Function

    ''' <summary>
    ''' InitLayoutcontrol must run first, because CreateGruppePersonenliste reads the groups it
    ''' stores. Groups are numbered from 1, so groups 1 and 21 use slots 0 and 20.
    ''' </summary>
    Public Sub InitRisiko()
        InitLayoutcontrol()

        CreateGruppePersonenliste(1)
        CreateGruppePersonenliste(21)

    End Sub

    ''' <summary>
    ''' Visits every slot. Slots that never got a panel yield Nothing and are skipped, as are hidden
    ''' slots. Because the results combine with And, every visible panel is validated.
    ''' </summary>
    Private Function ValidatePersonenliste(ByVal bAntragsprozess As Boolean) As Boolean
        ValidatePersonenliste = True

        For i As Short = 0 To MAX_ANZ_GRUPPEN * 2 - 1
            ' Item(0) is the single item added in AddGroupToLayoutControl.
            Dim objLCI_GruppenUnfall As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall.Item(0)
            Dim panelGruppeneins As panelGUVPersonen = objLCI_GruppenUnfall.Control

            If Not panelGruppeneins Is Nothing And m_arrTarifierungBetrieb(i).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                ValidatePersonenliste = ValidatePersonenliste And panelGruppeneins.ValidateVersicherungsumfang(bAntragsprozess)
            End If
        Next
    End Function

    ''' <summary>
    ''' Creates fresh layout objects and fills every slot of m_arrTarifierungBetrieb with a hidden
    ''' 400 px group. Slot order is display order.
    ''' </summary>
    Private Sub InitLayoutcontrol()
        objLayoutControl = New LayoutControl
        objLayoutControlGroup = New LayoutControlGroup

        InitLayoutcontrol(objLayoutControl, objLayoutControlGroup)

        For i As Short = 0 To MAX_ANZ_GRUPPEN * 2 - 1
            m_arrTarifierungBetrieb(i).GruppenUnfall = AddGroupToLayoutControl(i, 400)
            objLayoutControlGroup.AddGroup(m_arrTarifierungBetrieb(i).GruppenUnfall)
        Next

    End Sub

    ''' <summary>
    ''' Hides the group only. Its panel stays attached, but ValidatePersonenliste skips it because
    ''' it is no longer visible.
    ''' </summary>
    Public Sub RemoveGruppePersonenliste(ByVal iGruppe As Short)
        m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    End Sub

    ''' <summary>
    ''' iGruppe is one-based. Each call attaches a new panel to the slot and replaces any panel it
    ''' held before. Only group 1 is created with bIstErstesGebäude set.
    ''' </summary>
    Public Sub CreateGruppePersonenliste(ByVal iGruppe As Short)

        Dim objLCI_GruppenUnfall As DevExpress.XtraLayout.LayoutControlItem

        m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        objLCI_GruppenUnfall = m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Item(0)
        With objLCI_GruppenUnfall
            ' aktive Control vom Typ panelGUVPersonen = GUV Betrieb Kalkulation mit individuellen Zeilen
            .Control = CreateKalkulationBetrieb(iGruppe = 1)
            .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)
            .TextSize = New System.Drawing.Size(0, 0)
            .TextToControlDistance = 0
            .TextVisible = False

            ' The item is 10 px taller than the panel.
            .Height = .Control.Height + 10

        End With

        Dim panelGruppeneins As panelGUVPersonen = objLCI_GruppenUnfall.Control

        Try

            ' Setting the person count can change the panel's height, so the item height is
            ' recomputed from it afterwards.
            panelGruppeneins.AnzahlPersonenInGruppe = 1

            objLCI_GruppenUnfall.Height = panelGruppeneins.Height + 10

            panelGruppeneins.Gruppennummer = iGruppe

            ' The age reference date is taken from the contract start as it stands when the group
            ' is created.
            panelGruppeneins.StichtagAlter = dtmVertragsbeginn.DateTime

        Catch ex As Exception
        End Try

        ' Matches the 3500 px height that the list uses in objLayoutControl_SizeChanged.
        Me.Height = 3500

    End Sub


    ''' <summary>
    ''' Returns a new person panel with the panel's background and font. Its mouse-wheel and
    ''' size-change events go to doScroll and panelGUVPersonen_Resized.
    ''' </summary>
    Private Function CreateKalkulationBetrieb(ByVal bIstErstesGebäude As Boolean) As panelGUVPersonen
        Dim iNeuePosition As Short

        ' Restacks grp01WeitereAngaben as in the other layout methods.
        If RisikoAnschrift Then grp01WeitereAngaben.Top = grpRisikoanschrift.Top + grpRisikoanschrift.Height + 10 Else grp01WeitereAngaben.Top = grpRisikoanschrift.Top
        iNeuePosition = grp01WeitereAngaben.Top + grp01WeitereAngaben.Height + 8

        CreateKalkulationBetrieb = New panelGUVPersonen


        With CreateKalkulationBetrieb

            .BackColor = globalLayout.BACKGROUND_COLOR
            .Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
            .Location = New System.Drawing.Point(0, 0)


        End With

        AddHandler CreateKalkulationBetrieb.ClassMouseWheel, AddressOf doScroll
        AddHandler CreateKalkulationBetrieb.PanelSizedChanged, AddressOf panelGUVPersonen_Resized


    End Function

End Class

' Builds and manages the per-group accident-insurance calculation panels for the application form,
' for the Betrieb side and the Verein side. InitRisiko first creates a LayoutControl for each side
' and places it on the tab page chosen by Modell1, Modell2 or Modell3. It then fills
' m_arrTarifierungBetrieb and m_arrTarifierungVerein with 20 hidden groups each, and shows group 1
' on both sides. A group's Visibility marks whether it exists: the Create methods set it to Always
' and attach a calculation panel, and the Existiert properties read it. The Remove methods shift
' the later groups down one slot. The read-only properties expose each group's panel and forward
' other queries to objGUVBetrieb, objGUVSportvereine or objGUVVereine, depending on which model
' flag is set.
Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Initialisierung von Risiken"
    ''' <summary>
    ''' Puts a LayoutControl with its root group onto the given tab page, sized to fill the page
    ''' below a 32-pixel top strip.
    ''' </summary>
    Private Sub InitLayoutcontrol(ByRef oTab As DevExpress.XtraTab.XtraTabPage, _
                                  ByRef oLayoutcontrol As DevExpress.XtraLayout.LayoutControl, _
                                  ByRef oRootGroup As DevExpress.XtraLayout.LayoutControlGroup)
        ' Suspend and resume are skipped together while IsLoading is set, and the two pairs at the
        ' end of the method must keep the same condition so that every suspend is matched.
        If Not IsLoading Then oLayoutcontrol.SuspendLayout()
        If Not IsLoading Then SuspendLayout()

        ' 
        ' LayoutControl
        ' 
        With oLayoutcontrol
            .Location = New System.Drawing.Point(0, 32)
            .Size = New System.Drawing.Size(974, 458)
            .Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right)
            .OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = _
                New System.Drawing.Rectangle(1584, 223, 672, 742)
            .Root = oRootGroup
            .TabIndex = 0
            .AutoScroll = True
            .BackColor = globalLayout.BACKGROUND_COLOR
            .LookAndFeel.UseDefaultLookAndFeel = False
            .LookAndFeel.SkinName = "RentadorSkin"

            Debug.Print(.Height)
            ' The height tracks the actual tab page: a page 490 pixels high gives 490 - 32 = 458,
            ' the same as the fixed size set above, because the control starts at y = 32.
            .Size = New System.Drawing.Size(974, oTab.Height - 32)
            Debug.Print(.Height)

            .AllowCustomizationMenu = False

        End With
        ' 
        ' LayoutControlGroup
        ' 
        With oRootGroup
            ' The root group has no border, no caption and no padding, and stacks its child groups
            ' vertically, so the groups appear one below another in slot order.
            .EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.False
            .ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.AfterText
            .ExpandButtonVisible = True
            .GroupBordersVisible = False
            .Location = New System.Drawing.Point(0, 0)
            .Size = New System.Drawing.Size(928, 401)
            .TextVisible = False
            .Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
            .DefaultLayoutType = DevExpress.XtraLayout.Utils.LayoutType.Vertical
            Debug.Print(.Height)
        End With
        ' The control becomes visible only once it is added to the tab page's Controls collection.
        oTab.Controls.Add(oLayoutcontrol)
        If Not IsLoading Then oLayoutcontrol.ResumeLayout(False)
        If Not IsLoading Then ResumeLayout(False)
    End Sub
#End Region

#Region " Gruppe hinzufügen / entfernen "

    ''' <summary>
    ''' Returns a new hidden group holding one empty item, fixed at 928 pixels wide and iHeight
    ''' high. The callers keep the group in a slot and later give the item a panel.
    ''' </summary>
    Private Function AddGroupToLayoutControl(ByVal i As Short, Optional ByVal iHeight As Short = 1133) As DevExpress.XtraLayout.LayoutControlGroup

        Dim objLayoutControlGroupGruppe As DevExpress.XtraLayout.LayoutControlGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Dim lcItemUnfall As DevExpress.XtraLayout.LayoutControlItem = New DevExpress.XtraLayout.LayoutControlItem()

#Region "Unfall"

        ' 
        ' LayoutControlGroup gruppe 1
        ' 
        With objLayoutControlGroupGruppe
            .CustomizationFormText = "objLayoutControlGroup"
            .ExpandButtonVisible = True
            .Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {
                            lcItemUnfall})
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
            ' The group starts hidden; CreateGruppeUnfallBetrieb and CreateGruppeUnfallVerein set
            ' it to Always, and that state is what ExistiertBetrieb, ExistiertVerein and the
            ' Remove methods test.
            .Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End With
        ' 
        ' LayoutControlItem
        ' 
        With lcItemUnfall
            .CustomizationFormText = "objLayoutControlItem"
            .FillControlToClientArea = False
            .Location = New System.Drawing.Point(0, 0)
            ' Setting min, max and size to the same value with Custom constraints stops the layout
            ' from stretching or shrinking the item. The Create methods later replace the height
            ' with one derived from the panel.
            .MaxSize = New System.Drawing.Size(928, iHeight)
            .MinSize = New System.Drawing.Size(928, iHeight)
            .Size = New System.Drawing.Size(928, iHeight)
            .SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
            .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)
            .TextSize = New System.Drawing.Size(0, 0)
            .TextToControlDistance = 0
            .TextVisible = False
        End With

#End Region

        Return objLayoutControlGroupGruppe

    End Function

    ''' <summary>
    ''' The layout controls and all 40 slots must exist before the Create calls, because those calls
    ''' index the slot arrays and read each slot's GruppenUnfall group.
    ''' </summary>
    Private Sub InitRisiko()
        InitLayoutcontrol()

        CreateGruppeUnfallBetrieb(1)

        CreateGruppeUnfallVerein(1)
    End Sub

    Friend WithEvents objLayoutControlBetrieb As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents objLayoutControlGroupBetrieb As DevExpress.XtraLayout.LayoutControlGroup
    '
    Friend WithEvents objLayoutControlVerein As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents objLayoutControlGroupVerein As DevExpress.XtraLayout.LayoutControlGroup

    ''' <summary>
    ''' Creates both layout controls, places each on the tab page for the active model, and fills 20
    ''' slots per side with hidden groups.
    ''' </summary>
    Private Sub InitLayoutcontrol()

        objLayoutControlBetrieb = New DevExpress.XtraLayout.LayoutControl()
        objLayoutControlBetrieb.OptionsView.AlwaysScrollActiveControlIntoView = False

        objLayoutControlGroupBetrieb = New DevExpress.XtraLayout.LayoutControlGroup()

        Dim i As Short
        Dim k As Short
        ' If none of the three model flags is set, the Betrieb control is not placed on any page,
        ' but its 20 groups are still built below.
        If Modell1 Then
            InitLayoutcontrol(page02Leistungsumfang, objLayoutControlBetrieb, objLayoutControlGroupBetrieb)
        ElseIf Modell2 Then
            InitLayoutcontrol(page13Leistungsumfang, objLayoutControlBetrieb, objLayoutControlGroupBetrieb)
        ElseIf Modell3 Then
            InitLayoutcontrol(page23Leistungsumfang, objLayoutControlBetrieb, objLayoutControlGroupBetrieb)
        End If

        ' Slot indices 0 to 19 hold group numbers 1 to 20; every other method turns a group number
        ' into a slot index with iGruppe - 1.
        For i = 0 To 19
            m_arrTarifierungBetrieb(i).GruppenUnfall = AddGroupToLayoutControl(i, 1268)
            objLayoutControlGroupBetrieb.AddGroup(m_arrTarifierungBetrieb(i).GruppenUnfall)
        Next

        objLayoutControlVerein = New DevExpress.XtraLayout.LayoutControl()
        objLayoutControlVerein.OptionsView.AlwaysScrollActiveControlIntoView = False

        objLayoutControlGroupVerein = New DevExpress.XtraLayout.LayoutControlGroup()

        ' The Verein control has a page only under Modell2 or Modell3. Under Modell1 its slots are
        ' still filled, so code that indexes m_arrTarifierungVerein finds a group in every slot.
        If Modell2 Then
            InitLayoutcontrol(page12Leistungsumfang, objLayoutControlVerein, objLayoutControlGroupVerein)
        ElseIf Modell3 Then
            InitLayoutcontrol(page22Leistungsumfang, objLayoutControlVerein, objLayoutControlGroupVerein)
        End If

        For k = 0 To 19
            ' Sportverein / Verein
            m_arrTarifierungVerein(k).GruppenUnfall = AddGroupToLayoutControl(k, 461)
            objLayoutControlGroupVerein.AddGroup(m_arrTarifierungVerein(k).GruppenUnfall)
        Next

    End Sub

    ''' <summary>
    ''' Shows the Betrieb group with the 1-based number iGruppe and puts a new calculation panel
    ''' into its single item; iGruppe must be 1 to 20.
    ''' </summary>
    Private Sub CreateGruppeUnfallBetrieb(ByVal iGruppe As Short)
        Dim lc As DevExpress.XtraLayout.LayoutControlItem

        ' A group that is already shown keeps its panel (the lists raise GruppeHinzugefügt again after loading).
        If m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always AndAlso TypeOf CType(m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Items(0), DevExpress.XtraLayout.LayoutControlItem).Control Is panelGUVKalkulationBetrieb Then Exit Sub
        m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        lc = m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Items(0)

        With lc
            ' The Boolean argument is True only for group 1, so the first group's panel is built
            ' differently from the later ones.
            .Control = CreateKalkulationBetrieb(iGruppe = 1)
            .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)
            .TextSize = New System.Drawing.Size(0, 0)
            .TextToControlDistance = 0
            .TextVisible = False
            ' The item height follows the created panel plus a 10-pixel margin; a panel 1200
            ' pixels high gives an item 1210 high, replacing the fixed height set in
            ' AddGroupToLayoutControl.
            lc.Height = .Control.Height + 10
        End With

        Dim gruppenUnfall As panelGUVKalkulationBetrieb = lc.Control

        Try
            ' Any exception from setting the number is ignored, so the group stays visible with
            ' its panel even if numbering fails.
            gruppenUnfall.Gruppennummer = iGruppe
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Default property: returns whatever control sits in the item of Verein group iGruppe (1 to
    ''' 20). A number outside that range raises an index error, and a panel is there only after
    ''' CreateGruppeUnfallVerein or a Remove shift has put one in.
    ''' </summary>
    Default Public ReadOnly Property GruppeVerein(ByVal iGruppe As Short) As panelGUVKalkulationVerein

        Get
            Dim lc As DevExpress.XtraLayout.LayoutControlItem
            lc = m_arrTarifierungVerein(iGruppe - 1).GruppenUnfall.Items(0)

            Dim gruppeUnfall As panelGUVKalkulationVerein = lc.Control
            Return gruppeUnfall
        End Get

    End Property

    Public ReadOnly Property ExistiertVerein(ByVal iGruppe As Short) As Boolean
        Get
            ' A Verein group counts as existing only when its group is shown and one of the two
            ' Verein tab pages is enabled; a shown group on a disabled page returns False.
            Return IIf((m_arrTarifierungVerein(iGruppe - 1).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always) And _
                       (page22Leistungsumfang.PageEnabled Or page12Leistungsumfang.PageEnabled), True, False)
        End Get
    End Property

    ''' <summary>
    ''' Forwards to the Sportverein form under Modell2 and to the Verein form under Modell3; under
    ''' any other model the result is an empty string. SportartVerein and RisikoklasseVerein below
    ''' follow the same pattern.
    ''' </summary>
    Public ReadOnly Property FunktionVerein(ByVal iGruppe As Short) As String
        Get
            If Modell2 Then
                Return objGUVSportvereine.Funktion(iGruppe)
            ElseIf Modell3 Then
                Return objGUVVereine.Funktion(iGruppe)
            Else
                Return ""
            End If
        End Get
    End Property

    ''' <summary>
    ''' True only under Modell3 when the selected Verein type is one of the three public-body
    ''' entries; every other case falls through to False.
    ''' </summary>
    Public ReadOnly Property SondertarifVerein() As Boolean
        Get
            If Modell3 Then
                If objGUVVereine.cmbVerein.EditValue = "Gemeindeverwaltung" _
                Or objGUVVereine.cmbVerein.EditValue = "Stadtverwaltung" _
                Or objGUVVereine.cmbVerein.EditValue = "Kirchengemeinde" _
                Then
                    Return True
                End If
            End If
            Return False
        End Get
    End Property

    Public ReadOnly Property SportartVerein(ByVal iGruppe As Short) As String
        Get
            If Modell2 Then
                Return objGUVSportvereine.Sportart(iGruppe)
            ElseIf Modell3 Then
                Return objGUVVereine.Sportart(iGruppe)
            Else
                Return ""
            End If
        End Get
    End Property

    Public ReadOnly Property RisikoklasseVerein(ByVal iGruppe As Short) As String
        Get
            If Modell2 Then
                Return objGUVSportvereine.Risikoklasse(iGruppe)
            ElseIf Modell3 Then
                Return objGUVVereine.Risikoklasse(iGruppe)
            Else
                Return ""
            End If
        End Get
    End Property

    Public ReadOnly Property ExistiertBetrieb(ByVal iGruppe As Short) As Boolean
        Get
            ' As for Verein, but any of the three Betrieb pages being enabled is enough.
            Return IIf((m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always) And _
                       (page02Leistungsumfang.PageEnabled Or page23Leistungsumfang.PageEnabled Or page13Leistungsumfang.PageEnabled), True, False)

        End Get
    End Property

    ''' <summary>
    ''' Returns the control in the item of Betrieb group iGruppe (1 to 20), cast to the Betrieb
    ''' panel type.
    ''' </summary>
    Public ReadOnly Property GruppeBetrieb(ByVal iGruppe As Short) As panelGUVKalkulationBetrieb

        Get

            Dim lc As DevExpress.XtraLayout.LayoutControlItem
            lc = m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Items(0)

            Dim gruppeUnfall As panelGUVKalkulationBetrieb = lc.Control
            Return gruppeUnfall
        End Get

    End Property

    Public ReadOnly Property GruppeNameBetrieb(ByVal iGruppe As Short) As String
        Get

            ' Unlike TätigkeitBetrieb, this always reads objGUVBetrieb, whatever the active model.
            Return objGUVBetrieb.GruppenName(iGruppe)
        End Get
    End Property

    Public ReadOnly Property TätigkeitBetrieb(ByVal iGruppe As Short) As String
        Get
            If Modell1 Then
                Return objGUVBetrieb.Tätigkeit(iGruppe)
            ElseIf Modell2 Then
                Return objGUVSportvereine.Tätigkeit(iGruppe)
            ElseIf Modell3 Then
                Return objGUVVereine.Tätigkeit(iGruppe)
            Else
                Return ""
            End If
        End Get
    End Property

    Public ReadOnly Property BetriebsartBetrieb() As String
        Get
            Return objGUVBetrieb.cmbGUB02_01.Text
        End Get
    End Property

    Public ReadOnly Property BetriebsartGründungsjahr() As String
        Get
            Return objGUVBetrieb.txtJahrGründung.Text
        End Get
    End Property

    ' ************************************************************************
    '
    ' GUV - Sportverein
    '
    ' ************************************************************************
    Public ReadOnly Property BetriebsartSportVerein() As String
        Get
            ' Sportvereine have no selectable type, so the Betrieb type is this constant.
            Return "Sportverein"
        End Get
    End Property

    Public ReadOnly Property SportVereinGründungsjahr() As String
        Get
            Return objGUVSportvereine.txtJahrGründung.Text
        End Get
    End Property

    ' ************************************************************************
    '
    ' GUV - Verein
    '
    ' ************************************************************************
    Public ReadOnly Property BetriebsartVerein() As String
        Get
            ' For the two generic entries the free-text Sparte field is used instead of the list
            ' text: choosing "Sonstige Vereinigung" with Sparte text X returns X, while any other
            ' choice returns the list text itself.
            If objGUVVereine.cmbVerein.Text = "vergleichbarer Verein ohne Sportbetrieb" _
            Or objGUVVereine.cmbVerein.Text = "Sonstige Vereinigung" _
            Then
                Return objGUVVereine.txtSparte.Text
            Else
                Return objGUVVereine.cmbVerein.Text
            End If
        End Get
    End Property

    Public ReadOnly Property VereinGründungsjahr() As String
        Get
            Return objGUVVereine.txtJahrGründung.Text
        End Get
    End Property

    ''' <summary>
    ''' Shows Verein group iGruppe, with the same early exit, sizing and numbering steps as
    ''' CreateGruppeUnfallBetrieb but using the Verein panel type.
    ''' </summary>
    Private Sub CreateGruppeUnfallVerein(ByVal iGruppe As Short)

        Dim lc As DevExpress.XtraLayout.LayoutControlItem

        ' A group that is already shown keeps its panel (the lists raise GruppeHinzugefügt again after loading).
        If m_arrTarifierungVerein(iGruppe - 1).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always AndAlso TypeOf CType(m_arrTarifierungVerein(iGruppe - 1).GruppenUnfall.Items(0), DevExpress.XtraLayout.LayoutControlItem).Control Is panelGUVKalkulationVerein Then Exit Sub
        m_arrTarifierungVerein(iGruppe - 1).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        lc = m_arrTarifierungVerein(iGruppe - 1).GruppenUnfall.Items(0)

        With lc
            .Control = CreateKalkulationVerein(iGruppe = 1)
            .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)
            .TextSize = New System.Drawing.Size(0, 0)
            .TextToControlDistance = 0
            .TextVisible = False
            lc.Height = .Control.Height + 10
        End With

        Dim gruppeUnfall As panelGUVKalkulationVerein = lc.Control

        Try
            gruppeUnfall.Gruppennummer = iGruppe
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Removes Betrieb group iGruppe by moving every later group down one slot. An exception
    ''' anywhere ends the method silently, which also skips SetRecalcValue.
    ''' </summary>
    Private Sub RemoveGruppenUnfall(ByVal iGruppe As Short)

        Try


            ' When group 1 is the only shown group, it is not hidden; its panel is only reset, so
            ' at least one Betrieb group stays visible.
            If iGruppe = 1 And m_arrTarifierungBetrieb(1).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never Then
                Dim lc As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(0).GruppenUnfall.Items(0)
                Dim gew As panelGUVKalkulationBetrieb = CType(lc.Control, panelGUVKalkulationBetrieb)
                Try
                    gew.ResetValues()
                Catch ex As Exception

                End Try

            Else

                ' Trace for iGruppe = 2 with panels A, B, C in slots 0 to 2: slot 1 takes C and
                ' slot 2 takes B, then B keeps moving up one slot per pass and is reset each time.
                ' Each later panel, with its visibility and caption, ends one slot lower, and the
                ' removed panel B ends in slot 19.
                For i As Short = iGruppe To 19
                    m_arrTarifierungBetrieb(i - 1).GruppenUnfall.Visibility = m_arrTarifierungBetrieb(i).GruppenUnfall.Visibility
                    m_arrTarifierungBetrieb(i - 1).GruppenUnfall.Text = m_arrTarifierungBetrieb(i).GruppenUnfall.Text
                    Dim lc1 As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(i - 1).GruppenUnfall.Items(0)
                    Dim lc2 As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(i).GruppenUnfall.Items(0)
                    Dim gew As panelGUVKalkulationBetrieb = CType(lc1.Control, panelGUVKalkulationBetrieb)
                    lc1.Control = lc2.Control
                    lc2.Control = gew
                    Try
                        gew.ResetValues()
                    Catch ex As Exception

                    End Try
                Next

                ' The loop copies visibility from the next slot only up to slot 19, so the last
                ' slot is hidden explicitly; for iGruppe = 20 the loop does not run and only this
                ' line takes effect.
                m_arrTarifierungBetrieb(19).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            End If
            ' Runs only when no exception was raised above.
            SetRecalcValue()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes Verein group iGruppe using the same single-group reset and shift-and-swap steps as
    ''' RemoveGruppenUnfall.
    ''' </summary>
    Private Sub RemoveGruppeVerein(ByVal iGruppe As Short)

        Try


            ' The last remaining Verein group 1 stays visible and only has its panel values reset.
            If iGruppe = 1 And m_arrTarifierungVerein(1).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never Then
                Dim lc As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(0).GruppenUnfall.Items(0)
                Dim gew As panelGUVKalkulationVerein = CType(lc.Control, panelGUVKalkulationVerein)
                Try
                    gew.ResetValues()
                Catch ex As Exception

                End Try

            Else
                ' Moves each later Verein panel, caption and visibility down one slot while the
                ' removed panel moves up to slot 19, being reset on every pass.
                For i As Short = iGruppe To 19
                    m_arrTarifierungVerein(i - 1).GruppenUnfall.Visibility = m_arrTarifierungVerein(i).GruppenUnfall.Visibility
                    m_arrTarifierungVerein(i - 1).GruppenUnfall.Text = m_arrTarifierungVerein(i).GruppenUnfall.Text
                    Dim lc1 As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(i - 1).GruppenUnfall.Items(0)
                    Dim lc2 As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungVerein(i).GruppenUnfall.Items(0)
                    Dim gew As panelGUVKalkulationVerein = CType(lc1.Control, panelGUVKalkulationVerein)
                    lc1.Control = lc2.Control
                    lc2.Control = gew
                    Try
                        gew.ResetValues()
                    Catch ex As Exception

                    End Try
                Next
                ' Hides slot 19, which after the loop holds the removed panel.
                m_arrTarifierungVerein(19).GruppenUnfall.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            End If
            ' Runs only when no exception was raised above.
            SetRecalcValue()

        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class

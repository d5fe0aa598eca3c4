Partial Class ucPanelDeckungserweiterungen
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPanelDeckungserweiterungen))
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grp03Auslandsschaeden = New Tarifrechner.genGroupBox
        Me.memoDeckungserw02b = New DevExpress.XtraEditors.MemoEdit
        Me.chkDeckungserw02b = New Tarifrechner.genCheckEdit
        Me.curDeckungserw02 = New Tarifrechner.genNumericEdit
        Me.objDetailAuslandsschaeden1 = New Tarifrechner.ucDetailAuslandsschaeden
        Me.lblDeckungserw02 = New Tarifrechner.genLabel
        Me.suffixDeckungserw02 = New Tarifrechner.genLabelEUR
        Me.chkDeckungserw02 = New Tarifrechner.genCheckEdit
        Me.cmdAddDetailDeckungserw02 = New Tarifrechner.genCommandPrioA
        Me.info03Auslandsschaeden = New System.Windows.Forms.PictureBox
        Me.grp02Selbstbehalte = New Tarifrechner.genGroupBox
        Me.cmdÜbernehmen = New Tarifrechner.genCommandPrioA
        Me.chkSB_V = New Tarifrechner.genCheckEdit
        Me.chkSB_S = New Tarifrechner.genCheckEdit
        Me.chkSB_P = New Tarifrechner.genCheckEdit
        Me.curSB_V_Max = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR
        Me.curSB_V_Min = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR
        Me.curSB_V_Betrag = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR6 = New Tarifrechner.genLabelEUR
        Me.curSB_S_Max = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.curSB_S_Min = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR
        Me.curSB_S_Betrag = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR
        Me.lblSBhoechst = New Tarifrechner.genLabel
        Me.lblSBmind = New Tarifrechner.genLabel
        Me.curSB_P_Max = New Tarifrechner.genNumericEdit
        Me.suffixSBhoechst = New Tarifrechner.genLabelEUR
        Me.curSB_P_Min = New Tarifrechner.genNumericEdit
        Me.suffixSBmind = New Tarifrechner.genLabelEUR
        Me.curSB_P_Betrag = New Tarifrechner.genNumericEdit
        Me.suffixSelbstbehaltBetrag = New Tarifrechner.genLabelEUR
        Me.lblSelbstbehaltBetrag = New Tarifrechner.genLabel
        Me.memoDeckungserweiterungSBSV = New DevExpress.XtraEditors.MemoEdit
        Me.chkDeckungserweiterungSBSV = New Tarifrechner.genCheckEdit
        Me.info02Selbstbehalte = New System.Windows.Forms.PictureBox
        Me.grp01Zusatzwagnisse = New Tarifrechner.genGroupBox
        Me.lblDeckungserw01 = New Tarifrechner.genLabel
        Me.curDeckungserw01 = New Tarifrechner.genNumericEdit
        Me.lblBeitragUHVOpt01 = New Tarifrechner.genLabel
        Me.suffixBeitragUHVOpt01 = New Tarifrechner.genLabelEUR
        Me.cmdAddDetailDeckungserw01 = New Tarifrechner.genCommandPrioA
        Me.objDetailUHVUSVSonstigeTankanlagen1 = New Tarifrechner.ucDetailUHVUSVSonstigeTankanlagen
        Me.chkDeckungserw01 = New Tarifrechner.genCheckEdit
        Me.info01Zusatzwagnisse = New System.Windows.Forms.PictureBox
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.grp03Auslandsschaeden, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03Auslandsschaeden.SuspendLayout()
        CType(Me.memoDeckungserw02b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDeckungserw02b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curDeckungserw02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDeckungserw02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info03Auslandsschaeden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02Selbstbehalte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02Selbstbehalte.SuspendLayout()
        CType(Me.chkSB_V.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSB_S.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSB_P.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSB_V_Max.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSB_V_Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSB_V_Betrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSB_S_Max.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSB_S_Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSB_S_Betrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSB_P_Max.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSB_P_Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSB_P_Betrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoDeckungserweiterungSBSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDeckungserweiterungSBSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info02Selbstbehalte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01Zusatzwagnisse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01Zusatzwagnisse.SuspendLayout()
        CType(Me.curDeckungserw01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDeckungserw01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info01Zusatzwagnisse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objToolTipController
        '
        Me.objToolTipController.AllowHtmlText = True
        Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objToolTipController.Appearance.Options.UseBackColor = True
        Me.objToolTipController.Appearance.Options.UseFont = True
        Me.objToolTipController.Appearance.Options.UseTextOptions = True
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.AppearanceTitle.ForeColor = globalLayout.SELECTED_COLOR
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.objToolTipController.Rounded = True
        Me.objToolTipController.ShowBeak = True
        '
        'grp03Auslandsschaeden
        '
        Me.grp03Auslandsschaeden.AktivesPanel = True
        Me.grp03Auslandsschaeden.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp03Auslandsschaeden.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp03Auslandsschaeden.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03Auslandsschaeden.Appearance.Options.UseBackColor = True
        Me.grp03Auslandsschaeden.Appearance.Options.UseBorderColor = True
        Me.grp03Auslandsschaeden.Appearance.Options.UseFont = True
        Me.grp03Auslandsschaeden.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03Auslandsschaeden.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp03Auslandsschaeden.AppearanceCaption.Options.UseFont = True
        Me.grp03Auslandsschaeden.AppearanceCaption.Options.UseForeColor = True
        Me.grp03Auslandsschaeden.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03Auslandsschaeden.Controls.Add(Me.memoDeckungserw02b)
        Me.grp03Auslandsschaeden.Controls.Add(Me.chkDeckungserw02b)
        Me.grp03Auslandsschaeden.Controls.Add(Me.curDeckungserw02)
        Me.grp03Auslandsschaeden.Controls.Add(Me.objDetailAuslandsschaeden1)
        Me.grp03Auslandsschaeden.Controls.Add(Me.lblDeckungserw02)
        Me.grp03Auslandsschaeden.Controls.Add(Me.suffixDeckungserw02)
        Me.grp03Auslandsschaeden.Controls.Add(Me.chkDeckungserw02)
        Me.grp03Auslandsschaeden.Controls.Add(Me.cmdAddDetailDeckungserw02)
        Me.grp03Auslandsschaeden.Controls.Add(Me.info03Auslandsschaeden)
        Me.grp03Auslandsschaeden.FireScrollEventOnMouseWheel = True
        Me.grp03Auslandsschaeden.Label = "Auslandsschäden"
        Me.grp03Auslandsschaeden.Location = New System.Drawing.Point(0, 450)
        Me.grp03Auslandsschaeden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03Auslandsschaeden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03Auslandsschaeden.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03Auslandsschaeden.Name = "grp03Auslandsschaeden"
        Me.grp03Auslandsschaeden.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03Auslandsschaeden.Size = New System.Drawing.Size(944, 254)
        Me.grp03Auslandsschaeden.TabIndex = 2
        '
        'memoDeckungserw02b
        '
        Me.memoDeckungserw02b.EditValue = ""
        Me.memoDeckungserw02b.Enabled = False
        Me.memoDeckungserw02b.Location = New System.Drawing.Point(37, 189)
        Me.memoDeckungserw02b.Name = "memoDeckungserw02b"
        Me.memoDeckungserw02b.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoDeckungserw02b.Properties.Appearance.Options.UseFont = True
        Me.memoDeckungserw02b.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.memoDeckungserw02b.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoDeckungserw02b.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.memoDeckungserw02b.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.memoDeckungserw02b.Properties.AppearanceDisabled.Options.UseFont = True
        Me.memoDeckungserw02b.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.memoDeckungserw02b.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.memoDeckungserw02b.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.memoDeckungserw02b.Size = New System.Drawing.Size(536, 50)
        Me.memoDeckungserw02b.TabIndex = 7
        '
        'chkDeckungserw02b
        '
        Me.chkDeckungserw02b.Fehlermeldung = Nothing
        Me.chkDeckungserw02b.IsError = False
        Me.chkDeckungserw02b.IsPflichtfeld = False
        Me.chkDeckungserw02b.KillCheckByDisabling = False
        Me.chkDeckungserw02b.Location = New System.Drawing.Point(17, 162)
        Me.chkDeckungserw02b.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkDeckungserw02b.Name = "chkDeckungserw02b"
        Me.chkDeckungserw02b.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkDeckungserw02b.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw02b.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw02b.Properties.Appearance.Options.UseBackColor = True
        Me.chkDeckungserw02b.Properties.Appearance.Options.UseFont = True
        Me.chkDeckungserw02b.Properties.Appearance.Options.UseForeColor = True
        Me.chkDeckungserw02b.Properties.Appearance.Options.UseTextOptions = True
        Me.chkDeckungserw02b.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw02b.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw02b.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw02b.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkDeckungserw02b.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkDeckungserw02b.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkDeckungserw02b.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw02b.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw02b.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw02b.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkDeckungserw02b.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkDeckungserw02b.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkDeckungserw02b.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw02b.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw02b.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw02b.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkDeckungserw02b.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkDeckungserw02b.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkDeckungserw02b.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw02b.Properties.AutoWidth = True
        Me.chkDeckungserw02b.Properties.Caption = "Sonstige Vereinbarung zu Auslandsschäden"
        Me.chkDeckungserw02b.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkDeckungserw02b.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkDeckungserw02b.Size = New System.Drawing.Size(300, 19)
        Me.chkDeckungserw02b.TabIndex = 6
        '
        'curDeckungserw02
        '
        Me.curDeckungserw02.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curDeckungserw02.EditValue = ""
        Me.curDeckungserw02.Fehlermeldung = Nothing
        Me.curDeckungserw02.HideValueByDisabling = False
        Me.curDeckungserw02.IsError = False
        Me.curDeckungserw02.IsPflichtfeld = False
        Me.curDeckungserw02.IsReadOnly = True
        Me.curDeckungserw02.KillValueByDisabling = True
        Me.curDeckungserw02.Location = New System.Drawing.Point(812, 32)
        Me.curDeckungserw02.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curDeckungserw02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curDeckungserw02.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curDeckungserw02.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curDeckungserw02.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curDeckungserw02.Name = "curDeckungserw02"
        Me.curDeckungserw02.NullByDisabled = True
        Me.curDeckungserw02.NumericFormat = "n2"
        Me.curDeckungserw02.Precision = 2
        Me.curDeckungserw02.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curDeckungserw02.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curDeckungserw02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curDeckungserw02.Properties.Appearance.Options.UseFont = True
        Me.curDeckungserw02.Properties.Appearance.Options.UseForeColor = True
        Me.curDeckungserw02.Properties.Appearance.Options.UseTextOptions = True
        Me.curDeckungserw02.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curDeckungserw02.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curDeckungserw02.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curDeckungserw02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curDeckungserw02.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curDeckungserw02.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curDeckungserw02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curDeckungserw02.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curDeckungserw02.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curDeckungserw02.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curDeckungserw02.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curDeckungserw02.Properties.AppearanceFocused.Options.UseFont = True
        Me.curDeckungserw02.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curDeckungserw02.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curDeckungserw02.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curDeckungserw02.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curDeckungserw02.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curDeckungserw02.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curDeckungserw02.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curDeckungserw02.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curDeckungserw02.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curDeckungserw02.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curDeckungserw02.Properties.AutoHeight = False
        Me.curDeckungserw02.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curDeckungserw02.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curDeckungserw02.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curDeckungserw02.Properties.ReadOnly = True
        Me.curDeckungserw02.Round1000 = False
        Me.curDeckungserw02.ShowErrorMsg = True
        Me.curDeckungserw02.ShowZeroValue = False
        Me.curDeckungserw02.Size = New System.Drawing.Size(80, 25)
        Me.curDeckungserw02.TabIndex = 4
        Me.curDeckungserw02.TabStop = False
        '
        'objDetailAuslandsschaeden1
        '
        Me.objDetailAuslandsschaeden1.AllowDelete = True
        Me.objDetailAuslandsschaeden1.AllowEdit = False
        Me.objDetailAuslandsschaeden1.BackColor = System.Drawing.Color.Transparent
        Me.objDetailAuslandsschaeden1.Enabled = False
        Me.objDetailAuslandsschaeden1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objDetailAuslandsschaeden1.LfdNummer = 1
        Me.objDetailAuslandsschaeden1.Location = New System.Drawing.Point(37, 63)
        Me.objDetailAuslandsschaeden1.Name = "objDetailAuslandsschaeden1"
        Me.objDetailAuslandsschaeden1.ShowCaptionLine = True
        Me.objDetailAuslandsschaeden1.ShowDataRow = True
        Me.objDetailAuslandsschaeden1.Size = New System.Drawing.Size(855, 60)
        Me.objDetailAuslandsschaeden1.TabIndex = 1
        '
        'lblDeckungserw02
        '
        Me.lblDeckungserw02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblDeckungserw02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDeckungserw02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDeckungserw02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblDeckungserw02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDeckungserw02.Location = New System.Drawing.Point(677, 36)
        Me.lblDeckungserw02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblDeckungserw02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDeckungserw02.Margin = New System.Windows.Forms.Padding(10, 8, 0, 8)
        Me.lblDeckungserw02.Name = "lblDeckungserw02"
        Me.lblDeckungserw02.Size = New System.Drawing.Size(125, 16)
        Me.lblDeckungserw02.TabIndex = 3
        Me.lblDeckungserw02.Text = "Jahresnettobeitrag"
        '
        'suffixDeckungserw02
        '
        Me.suffixDeckungserw02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixDeckungserw02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixDeckungserw02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixDeckungserw02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixDeckungserw02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixDeckungserw02.Location = New System.Drawing.Point(896, 36)
        Me.suffixDeckungserw02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixDeckungserw02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixDeckungserw02.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixDeckungserw02.Name = "suffixDeckungserw02"
        Me.suffixDeckungserw02.Size = New System.Drawing.Size(8, 16)
        Me.suffixDeckungserw02.TabIndex = 5
        Me.suffixDeckungserw02.Text = "€"
        '
        'chkDeckungserw02
        '
        Me.chkDeckungserw02.Fehlermeldung = Nothing
        Me.chkDeckungserw02.IsError = False
        Me.chkDeckungserw02.IsPflichtfeld = False
        Me.chkDeckungserw02.KillCheckByDisabling = False
        Me.chkDeckungserw02.Location = New System.Drawing.Point(17, 33)
        Me.chkDeckungserw02.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkDeckungserw02.Name = "chkDeckungserw02"
        Me.chkDeckungserw02.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkDeckungserw02.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw02.Properties.Appearance.Options.UseBackColor = True
        Me.chkDeckungserw02.Properties.Appearance.Options.UseFont = True
        Me.chkDeckungserw02.Properties.Appearance.Options.UseForeColor = True
        Me.chkDeckungserw02.Properties.Appearance.Options.UseTextOptions = True
        Me.chkDeckungserw02.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw02.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw02.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkDeckungserw02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkDeckungserw02.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkDeckungserw02.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw02.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw02.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw02.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkDeckungserw02.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkDeckungserw02.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkDeckungserw02.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw02.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw02.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw02.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkDeckungserw02.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkDeckungserw02.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkDeckungserw02.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw02.Properties.Caption = "Auslandsschäden sollen mitversichert werden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkDeckungserw02.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkDeckungserw02.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkDeckungserw02.Size = New System.Drawing.Size(460, 19)
        Me.chkDeckungserw02.TabIndex = 0
        '
        'cmdAddDetailDeckungserw02
        '
        Me.cmdAddDetailDeckungserw02.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddDetailDeckungserw02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdAddDetailDeckungserw02.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddDetailDeckungserw02.Appearance.Options.UseBackColor = True
        Me.cmdAddDetailDeckungserw02.Appearance.Options.UseFont = True
        Me.cmdAddDetailDeckungserw02.Appearance.Options.UseForeColor = True
        Me.cmdAddDetailDeckungserw02.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddDetailDeckungserw02.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAddDetailDeckungserw02.Enabled = False
        Me.cmdAddDetailDeckungserw02.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAddDetailDeckungserw02.Location = New System.Drawing.Point(751, 131)
        Me.cmdAddDetailDeckungserw02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddDetailDeckungserw02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddDetailDeckungserw02.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdAddDetailDeckungserw02.Name = "cmdAddDetailDeckungserw02"
        Me.cmdAddDetailDeckungserw02.Size = New System.Drawing.Size(133, 20)
        Me.cmdAddDetailDeckungserw02.TabIndex = 2
        Me.cmdAddDetailDeckungserw02.Text = "Risiko hinzufügen"
        '
        'info03Auslandsschaeden
        '
        Me.info03Auslandsschaeden.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info03Auslandsschaeden.Image = CType(resources.GetObject("info03Auslandsschaeden.Image"), System.Drawing.Image)
        Me.info03Auslandsschaeden.Location = New System.Drawing.Point(923, 18)
        Me.info03Auslandsschaeden.Margin = New System.Windows.Forms.Padding(0)
        Me.info03Auslandsschaeden.Name = "info03Auslandsschaeden"
        Me.info03Auslandsschaeden.Size = New System.Drawing.Size(14, 14)
        Me.info03Auslandsschaeden.TabIndex = 19
        Me.info03Auslandsschaeden.TabStop = False
        Me.info03Auslandsschaeden.Visible = False
        '
        'grp02Selbstbehalte
        '
        Me.grp02Selbstbehalte.AktivesPanel = True
        Me.grp02Selbstbehalte.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp02Selbstbehalte.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp02Selbstbehalte.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02Selbstbehalte.Appearance.Options.UseBackColor = True
        Me.grp02Selbstbehalte.Appearance.Options.UseBorderColor = True
        Me.grp02Selbstbehalte.Appearance.Options.UseFont = True
        Me.grp02Selbstbehalte.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02Selbstbehalte.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp02Selbstbehalte.AppearanceCaption.Options.UseFont = True
        Me.grp02Selbstbehalte.AppearanceCaption.Options.UseForeColor = True
        Me.grp02Selbstbehalte.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02Selbstbehalte.Controls.Add(Me.cmdÜbernehmen)
        Me.grp02Selbstbehalte.Controls.Add(Me.chkSB_V)
        Me.grp02Selbstbehalte.Controls.Add(Me.chkSB_S)
        Me.grp02Selbstbehalte.Controls.Add(Me.chkSB_P)
        Me.grp02Selbstbehalte.Controls.Add(Me.curSB_V_Max)
        Me.grp02Selbstbehalte.Controls.Add(Me.GenLabelEUR4)
        Me.grp02Selbstbehalte.Controls.Add(Me.curSB_V_Min)
        Me.grp02Selbstbehalte.Controls.Add(Me.GenLabelEUR5)
        Me.grp02Selbstbehalte.Controls.Add(Me.curSB_V_Betrag)
        Me.grp02Selbstbehalte.Controls.Add(Me.GenLabelEUR6)
        Me.grp02Selbstbehalte.Controls.Add(Me.curSB_S_Max)
        Me.grp02Selbstbehalte.Controls.Add(Me.GenLabelEUR1)
        Me.grp02Selbstbehalte.Controls.Add(Me.curSB_S_Min)
        Me.grp02Selbstbehalte.Controls.Add(Me.GenLabelEUR2)
        Me.grp02Selbstbehalte.Controls.Add(Me.curSB_S_Betrag)
        Me.grp02Selbstbehalte.Controls.Add(Me.GenLabelEUR3)
        Me.grp02Selbstbehalte.Controls.Add(Me.lblSBhoechst)
        Me.grp02Selbstbehalte.Controls.Add(Me.lblSBmind)
        Me.grp02Selbstbehalte.Controls.Add(Me.curSB_P_Max)
        Me.grp02Selbstbehalte.Controls.Add(Me.suffixSBhoechst)
        Me.grp02Selbstbehalte.Controls.Add(Me.curSB_P_Min)
        Me.grp02Selbstbehalte.Controls.Add(Me.suffixSBmind)
        Me.grp02Selbstbehalte.Controls.Add(Me.curSB_P_Betrag)
        Me.grp02Selbstbehalte.Controls.Add(Me.suffixSelbstbehaltBetrag)
        Me.grp02Selbstbehalte.Controls.Add(Me.lblSelbstbehaltBetrag)
        Me.grp02Selbstbehalte.Controls.Add(Me.memoDeckungserweiterungSBSV)
        Me.grp02Selbstbehalte.Controls.Add(Me.chkDeckungserweiterungSBSV)
        Me.grp02Selbstbehalte.Controls.Add(Me.info02Selbstbehalte)
        Me.grp02Selbstbehalte.FireScrollEventOnMouseWheel = True
        Me.grp02Selbstbehalte.Label = "Selbstbehalte"
        Me.grp02Selbstbehalte.Location = New System.Drawing.Point(0, 195)
        Me.grp02Selbstbehalte.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02Selbstbehalte.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02Selbstbehalte.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02Selbstbehalte.Name = "grp02Selbstbehalte"
        Me.grp02Selbstbehalte.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02Selbstbehalte.Size = New System.Drawing.Size(944, 245)
        Me.grp02Selbstbehalte.TabIndex = 1
        '
        'cmdÜbernehmen
        '
        Me.cmdÜbernehmen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdÜbernehmen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdÜbernehmen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdÜbernehmen.Appearance.Options.UseBackColor = True
        Me.cmdÜbernehmen.Appearance.Options.UseFont = True
        Me.cmdÜbernehmen.Appearance.Options.UseForeColor = True
        Me.cmdÜbernehmen.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdÜbernehmen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdÜbernehmen.Enabled = False
        Me.cmdÜbernehmen.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdÜbernehmen.Location = New System.Drawing.Point(534, 45)
        Me.cmdÜbernehmen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdÜbernehmen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdÜbernehmen.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdÜbernehmen.Name = "cmdÜbernehmen"
        Me.cmdÜbernehmen.Size = New System.Drawing.Size(153, 20)
        Me.cmdÜbernehmen.TabIndex = 10
        Me.cmdÜbernehmen.Text = "Für alle übernehmen"
        '
        'chkSB_V
        '
        Me.chkSB_V.Fehlermeldung = Nothing
        Me.chkSB_V.IsError = False
        Me.chkSB_V.IsPflichtfeld = False
        Me.chkSB_V.KillCheckByDisabling = False
        Me.chkSB_V.Location = New System.Drawing.Point(17, 110)
        Me.chkSB_V.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkSB_V.Name = "chkSB_V"
        Me.chkSB_V.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkSB_V.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_V.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkSB_V.Properties.Appearance.Options.UseBackColor = True
        Me.chkSB_V.Properties.Appearance.Options.UseFont = True
        Me.chkSB_V.Properties.Appearance.Options.UseForeColor = True
        Me.chkSB_V.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSB_V.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_V.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_V.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkSB_V.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkSB_V.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkSB_V.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkSB_V.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_V.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_V.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkSB_V.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkSB_V.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkSB_V.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkSB_V.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_V.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_V.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkSB_V.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkSB_V.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkSB_V.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkSB_V.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_V.Properties.Caption = "Vermögensschäden"
        Me.chkSB_V.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkSB_V.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkSB_V.Size = New System.Drawing.Size(173, 19)
        Me.chkSB_V.TabIndex = 18
        '
        'chkSB_S
        '
        Me.chkSB_S.Fehlermeldung = Nothing
        Me.chkSB_S.IsError = False
        Me.chkSB_S.IsPflichtfeld = False
        Me.chkSB_S.KillCheckByDisabling = False
        Me.chkSB_S.Location = New System.Drawing.Point(17, 78)
        Me.chkSB_S.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkSB_S.Name = "chkSB_S"
        Me.chkSB_S.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkSB_S.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_S.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkSB_S.Properties.Appearance.Options.UseBackColor = True
        Me.chkSB_S.Properties.Appearance.Options.UseFont = True
        Me.chkSB_S.Properties.Appearance.Options.UseForeColor = True
        Me.chkSB_S.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSB_S.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_S.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_S.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkSB_S.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkSB_S.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkSB_S.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkSB_S.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_S.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_S.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkSB_S.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkSB_S.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkSB_S.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkSB_S.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_S.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_S.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkSB_S.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkSB_S.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkSB_S.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkSB_S.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_S.Properties.Caption = "Sachschäden"
        Me.chkSB_S.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkSB_S.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkSB_S.Size = New System.Drawing.Size(173, 19)
        Me.chkSB_S.TabIndex = 11
        '
        'chkSB_P
        '
        Me.chkSB_P.Fehlermeldung = Nothing
        Me.chkSB_P.IsError = False
        Me.chkSB_P.IsPflichtfeld = False
        Me.chkSB_P.KillCheckByDisabling = False
        Me.chkSB_P.Location = New System.Drawing.Point(17, 46)
        Me.chkSB_P.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkSB_P.Name = "chkSB_P"
        Me.chkSB_P.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkSB_P.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_P.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkSB_P.Properties.Appearance.Options.UseBackColor = True
        Me.chkSB_P.Properties.Appearance.Options.UseFont = True
        Me.chkSB_P.Properties.Appearance.Options.UseForeColor = True
        Me.chkSB_P.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSB_P.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_P.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_P.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkSB_P.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkSB_P.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkSB_P.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkSB_P.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_P.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_P.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkSB_P.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkSB_P.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkSB_P.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkSB_P.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_P.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSB_P.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkSB_P.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkSB_P.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkSB_P.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkSB_P.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSB_P.Properties.Caption = "Personenschäden"
        Me.chkSB_P.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkSB_P.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkSB_P.Size = New System.Drawing.Size(173, 19)
        Me.chkSB_P.TabIndex = 0
        '
        'curSB_V_Max
        '
        Me.curSB_V_Max.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_V_Max.EditValue = ""
        Me.curSB_V_Max.Enabled = False
        Me.curSB_V_Max.Fehlermeldung = Nothing
        Me.curSB_V_Max.HideValueByDisabling = False
        Me.curSB_V_Max.IsError = False
        Me.curSB_V_Max.IsPflichtfeld = False
        Me.curSB_V_Max.IsReadOnly = False
        Me.curSB_V_Max.KillValueByDisabling = False
        Me.curSB_V_Max.Location = New System.Drawing.Point(419, 109)
        Me.curSB_V_Max.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curSB_V_Max.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSB_V_Max.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_V_Max.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSB_V_Max.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSB_V_Max.Name = "curSB_V_Max"
        Me.curSB_V_Max.NullByDisabled = True
        Me.curSB_V_Max.NumericFormat = "n0"
        Me.curSB_V_Max.Precision = 0
        Me.curSB_V_Max.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSB_V_Max.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_V_Max.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Max.Properties.Appearance.Options.UseFont = True
        Me.curSB_V_Max.Properties.Appearance.Options.UseForeColor = True
        Me.curSB_V_Max.Properties.Appearance.Options.UseTextOptions = True
        Me.curSB_V_Max.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_V_Max.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_V_Max.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_V_Max.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Max.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSB_V_Max.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSB_V_Max.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSB_V_Max.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSB_V_Max.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_V_Max.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_V_Max.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_V_Max.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Max.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSB_V_Max.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSB_V_Max.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_V_Max.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_V_Max.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Max.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSB_V_Max.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSB_V_Max.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSB_V_Max.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSB_V_Max.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSB_V_Max.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_V_Max.Properties.AutoHeight = False
        Me.curSB_V_Max.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curSB_V_Max.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSB_V_Max.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSB_V_Max.Round1000 = False
        Me.curSB_V_Max.ShowErrorMsg = True
        Me.curSB_V_Max.ShowZeroValue = False
        Me.curSB_V_Max.Size = New System.Drawing.Size(80, 25)
        Me.curSB_V_Max.TabIndex = 23
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR4.Location = New System.Drawing.Point(503, 113)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR4.TabIndex = 24
        Me.GenLabelEUR4.Text = "€"
        '
        'curSB_V_Min
        '
        Me.curSB_V_Min.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_V_Min.EditValue = ""
        Me.curSB_V_Min.Enabled = False
        Me.curSB_V_Min.Fehlermeldung = Nothing
        Me.curSB_V_Min.HideValueByDisabling = False
        Me.curSB_V_Min.IsError = False
        Me.curSB_V_Min.IsPflichtfeld = False
        Me.curSB_V_Min.IsReadOnly = False
        Me.curSB_V_Min.KillValueByDisabling = False
        Me.curSB_V_Min.Location = New System.Drawing.Point(317, 109)
        Me.curSB_V_Min.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curSB_V_Min.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSB_V_Min.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_V_Min.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSB_V_Min.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSB_V_Min.Name = "curSB_V_Min"
        Me.curSB_V_Min.NullByDisabled = True
        Me.curSB_V_Min.NumericFormat = "n0"
        Me.curSB_V_Min.Precision = 0
        Me.curSB_V_Min.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSB_V_Min.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_V_Min.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Min.Properties.Appearance.Options.UseFont = True
        Me.curSB_V_Min.Properties.Appearance.Options.UseForeColor = True
        Me.curSB_V_Min.Properties.Appearance.Options.UseTextOptions = True
        Me.curSB_V_Min.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_V_Min.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_V_Min.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_V_Min.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Min.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSB_V_Min.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSB_V_Min.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSB_V_Min.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSB_V_Min.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_V_Min.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_V_Min.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_V_Min.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Min.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSB_V_Min.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSB_V_Min.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_V_Min.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_V_Min.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Min.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSB_V_Min.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSB_V_Min.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSB_V_Min.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSB_V_Min.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSB_V_Min.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_V_Min.Properties.AutoHeight = False
        Me.curSB_V_Min.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curSB_V_Min.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSB_V_Min.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSB_V_Min.Round1000 = False
        Me.curSB_V_Min.ShowErrorMsg = True
        Me.curSB_V_Min.ShowZeroValue = False
        Me.curSB_V_Min.Size = New System.Drawing.Size(80, 25)
        Me.curSB_V_Min.TabIndex = 21
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR5.Location = New System.Drawing.Point(401, 113)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR5.TabIndex = 22
        Me.GenLabelEUR5.Text = "€"
        '
        'curSB_V_Betrag
        '
        Me.curSB_V_Betrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_V_Betrag.EditValue = ""
        Me.curSB_V_Betrag.Enabled = False
        Me.curSB_V_Betrag.Fehlermeldung = Nothing
        Me.curSB_V_Betrag.HideValueByDisabling = False
        Me.curSB_V_Betrag.IsError = False
        Me.curSB_V_Betrag.IsPflichtfeld = False
        Me.curSB_V_Betrag.IsReadOnly = False
        Me.curSB_V_Betrag.KillValueByDisabling = False
        Me.curSB_V_Betrag.Location = New System.Drawing.Point(210, 109)
        Me.curSB_V_Betrag.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curSB_V_Betrag.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.curSB_V_Betrag.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.curSB_V_Betrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSB_V_Betrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSB_V_Betrag.Name = "curSB_V_Betrag"
        Me.curSB_V_Betrag.NullByDisabled = True
        Me.curSB_V_Betrag.NumericFormat = "n0"
        Me.curSB_V_Betrag.Precision = 0
        Me.curSB_V_Betrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSB_V_Betrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_V_Betrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Betrag.Properties.Appearance.Options.UseFont = True
        Me.curSB_V_Betrag.Properties.Appearance.Options.UseForeColor = True
        Me.curSB_V_Betrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curSB_V_Betrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_V_Betrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_V_Betrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_V_Betrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Betrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSB_V_Betrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSB_V_Betrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSB_V_Betrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSB_V_Betrag.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_V_Betrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_V_Betrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_V_Betrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Betrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSB_V_Betrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSB_V_Betrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_V_Betrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_V_Betrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSB_V_Betrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSB_V_Betrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSB_V_Betrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSB_V_Betrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSB_V_Betrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSB_V_Betrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_V_Betrag.Properties.AutoHeight = False
        Me.curSB_V_Betrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curSB_V_Betrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSB_V_Betrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSB_V_Betrag.Round1000 = False
        Me.curSB_V_Betrag.ShowErrorMsg = True
        Me.curSB_V_Betrag.ShowZeroValue = False
        Me.curSB_V_Betrag.Size = New System.Drawing.Size(80, 25)
        Me.curSB_V_Betrag.TabIndex = 19
        '
        'GenLabelEUR6
        '
        Me.GenLabelEUR6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR6.Location = New System.Drawing.Point(294, 113)
        Me.GenLabelEUR6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR6.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.GenLabelEUR6.Name = "GenLabelEUR6"
        Me.GenLabelEUR6.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR6.TabIndex = 20
        Me.GenLabelEUR6.Text = "%"
        '
        'curSB_S_Max
        '
        Me.curSB_S_Max.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_S_Max.EditValue = ""
        Me.curSB_S_Max.Enabled = False
        Me.curSB_S_Max.Fehlermeldung = Nothing
        Me.curSB_S_Max.HideValueByDisabling = False
        Me.curSB_S_Max.IsError = False
        Me.curSB_S_Max.IsPflichtfeld = False
        Me.curSB_S_Max.IsReadOnly = False
        Me.curSB_S_Max.KillValueByDisabling = False
        Me.curSB_S_Max.Location = New System.Drawing.Point(419, 77)
        Me.curSB_S_Max.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curSB_S_Max.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSB_S_Max.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_S_Max.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSB_S_Max.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSB_S_Max.Name = "curSB_S_Max"
        Me.curSB_S_Max.NullByDisabled = True
        Me.curSB_S_Max.NumericFormat = "n0"
        Me.curSB_S_Max.Precision = 0
        Me.curSB_S_Max.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSB_S_Max.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_S_Max.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Max.Properties.Appearance.Options.UseFont = True
        Me.curSB_S_Max.Properties.Appearance.Options.UseForeColor = True
        Me.curSB_S_Max.Properties.Appearance.Options.UseTextOptions = True
        Me.curSB_S_Max.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_S_Max.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_S_Max.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_S_Max.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Max.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSB_S_Max.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSB_S_Max.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSB_S_Max.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSB_S_Max.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_S_Max.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_S_Max.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_S_Max.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Max.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSB_S_Max.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSB_S_Max.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_S_Max.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_S_Max.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Max.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSB_S_Max.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSB_S_Max.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSB_S_Max.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSB_S_Max.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSB_S_Max.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_S_Max.Properties.AutoHeight = False
        Me.curSB_S_Max.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curSB_S_Max.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSB_S_Max.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSB_S_Max.Round1000 = False
        Me.curSB_S_Max.ShowErrorMsg = True
        Me.curSB_S_Max.ShowZeroValue = False
        Me.curSB_S_Max.Size = New System.Drawing.Size(80, 25)
        Me.curSB_S_Max.TabIndex = 16
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(503, 81)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR1.TabIndex = 17
        Me.GenLabelEUR1.Text = "€"
        '
        'curSB_S_Min
        '
        Me.curSB_S_Min.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_S_Min.EditValue = ""
        Me.curSB_S_Min.Enabled = False
        Me.curSB_S_Min.Fehlermeldung = Nothing
        Me.curSB_S_Min.HideValueByDisabling = False
        Me.curSB_S_Min.IsError = False
        Me.curSB_S_Min.IsPflichtfeld = False
        Me.curSB_S_Min.IsReadOnly = False
        Me.curSB_S_Min.KillValueByDisabling = False
        Me.curSB_S_Min.Location = New System.Drawing.Point(317, 77)
        Me.curSB_S_Min.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curSB_S_Min.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSB_S_Min.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_S_Min.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSB_S_Min.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSB_S_Min.Name = "curSB_S_Min"
        Me.curSB_S_Min.NullByDisabled = True
        Me.curSB_S_Min.NumericFormat = "n0"
        Me.curSB_S_Min.Precision = 0
        Me.curSB_S_Min.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSB_S_Min.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_S_Min.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Min.Properties.Appearance.Options.UseFont = True
        Me.curSB_S_Min.Properties.Appearance.Options.UseForeColor = True
        Me.curSB_S_Min.Properties.Appearance.Options.UseTextOptions = True
        Me.curSB_S_Min.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_S_Min.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_S_Min.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_S_Min.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Min.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSB_S_Min.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSB_S_Min.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSB_S_Min.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSB_S_Min.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_S_Min.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_S_Min.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_S_Min.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Min.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSB_S_Min.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSB_S_Min.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_S_Min.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_S_Min.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Min.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSB_S_Min.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSB_S_Min.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSB_S_Min.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSB_S_Min.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSB_S_Min.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_S_Min.Properties.AutoHeight = False
        Me.curSB_S_Min.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curSB_S_Min.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSB_S_Min.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSB_S_Min.Round1000 = False
        Me.curSB_S_Min.ShowErrorMsg = True
        Me.curSB_S_Min.ShowZeroValue = False
        Me.curSB_S_Min.Size = New System.Drawing.Size(80, 25)
        Me.curSB_S_Min.TabIndex = 14
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR2.Location = New System.Drawing.Point(401, 81)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR2.TabIndex = 15
        Me.GenLabelEUR2.Text = "€"
        '
        'curSB_S_Betrag
        '
        Me.curSB_S_Betrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_S_Betrag.EditValue = ""
        Me.curSB_S_Betrag.Enabled = False
        Me.curSB_S_Betrag.Fehlermeldung = Nothing
        Me.curSB_S_Betrag.HideValueByDisabling = False
        Me.curSB_S_Betrag.IsError = False
        Me.curSB_S_Betrag.IsPflichtfeld = False
        Me.curSB_S_Betrag.IsReadOnly = False
        Me.curSB_S_Betrag.KillValueByDisabling = False
        Me.curSB_S_Betrag.Location = New System.Drawing.Point(210, 77)
        Me.curSB_S_Betrag.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curSB_S_Betrag.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.curSB_S_Betrag.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.curSB_S_Betrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSB_S_Betrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSB_S_Betrag.Name = "curSB_S_Betrag"
        Me.curSB_S_Betrag.NullByDisabled = True
        Me.curSB_S_Betrag.NumericFormat = "n0"
        Me.curSB_S_Betrag.Precision = 0
        Me.curSB_S_Betrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSB_S_Betrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_S_Betrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Betrag.Properties.Appearance.Options.UseFont = True
        Me.curSB_S_Betrag.Properties.Appearance.Options.UseForeColor = True
        Me.curSB_S_Betrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curSB_S_Betrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_S_Betrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_S_Betrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_S_Betrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Betrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSB_S_Betrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSB_S_Betrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSB_S_Betrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSB_S_Betrag.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_S_Betrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_S_Betrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_S_Betrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Betrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSB_S_Betrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSB_S_Betrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_S_Betrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_S_Betrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSB_S_Betrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSB_S_Betrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSB_S_Betrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSB_S_Betrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSB_S_Betrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSB_S_Betrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_S_Betrag.Properties.AutoHeight = False
        Me.curSB_S_Betrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curSB_S_Betrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSB_S_Betrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSB_S_Betrag.Round1000 = False
        Me.curSB_S_Betrag.ShowErrorMsg = True
        Me.curSB_S_Betrag.ShowZeroValue = False
        Me.curSB_S_Betrag.Size = New System.Drawing.Size(80, 25)
        Me.curSB_S_Betrag.TabIndex = 12
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR3.Location = New System.Drawing.Point(294, 81)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR3.TabIndex = 13
        Me.GenLabelEUR3.Text = "%"
        '
        'lblSBhoechst
        '
        Me.lblSBhoechst.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSBhoechst.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSBhoechst.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSBhoechst.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSBhoechst.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSBhoechst.Location = New System.Drawing.Point(419, 28)
        Me.lblSBhoechst.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSBhoechst.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSBhoechst.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblSBhoechst.Name = "lblSBhoechst"
        Me.lblSBhoechst.Size = New System.Drawing.Size(100, 16)
        Me.lblSBhoechst.TabIndex = 7
        Me.lblSBhoechst.Text = "Höchstens"
        '
        'lblSBmind
        '
        Me.lblSBmind.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSBmind.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSBmind.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSBmind.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSBmind.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSBmind.Location = New System.Drawing.Point(317, 28)
        Me.lblSBmind.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSBmind.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSBmind.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblSBmind.Name = "lblSBmind"
        Me.lblSBmind.Size = New System.Drawing.Size(100, 16)
        Me.lblSBmind.TabIndex = 4
        Me.lblSBmind.Text = "Mindestens"
        '
        'curSB_P_Max
        '
        Me.curSB_P_Max.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_P_Max.EditValue = ""
        Me.curSB_P_Max.Enabled = False
        Me.curSB_P_Max.Fehlermeldung = Nothing
        Me.curSB_P_Max.HideValueByDisabling = False
        Me.curSB_P_Max.IsError = False
        Me.curSB_P_Max.IsPflichtfeld = False
        Me.curSB_P_Max.IsReadOnly = False
        Me.curSB_P_Max.KillValueByDisabling = False
        Me.curSB_P_Max.Location = New System.Drawing.Point(419, 45)
        Me.curSB_P_Max.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curSB_P_Max.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSB_P_Max.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_P_Max.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSB_P_Max.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSB_P_Max.Name = "curSB_P_Max"
        Me.curSB_P_Max.NullByDisabled = True
        Me.curSB_P_Max.NumericFormat = "n0"
        Me.curSB_P_Max.Precision = 0
        Me.curSB_P_Max.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSB_P_Max.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_P_Max.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Max.Properties.Appearance.Options.UseFont = True
        Me.curSB_P_Max.Properties.Appearance.Options.UseForeColor = True
        Me.curSB_P_Max.Properties.Appearance.Options.UseTextOptions = True
        Me.curSB_P_Max.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_P_Max.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_P_Max.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_P_Max.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Max.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSB_P_Max.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSB_P_Max.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSB_P_Max.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSB_P_Max.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_P_Max.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_P_Max.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_P_Max.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Max.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSB_P_Max.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSB_P_Max.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_P_Max.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_P_Max.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Max.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSB_P_Max.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSB_P_Max.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSB_P_Max.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSB_P_Max.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSB_P_Max.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_P_Max.Properties.AutoHeight = False
        Me.curSB_P_Max.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curSB_P_Max.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSB_P_Max.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSB_P_Max.Round1000 = False
        Me.curSB_P_Max.ShowErrorMsg = True
        Me.curSB_P_Max.ShowZeroValue = False
        Me.curSB_P_Max.Size = New System.Drawing.Size(80, 25)
        Me.curSB_P_Max.TabIndex = 8
        '
        'suffixSBhoechst
        '
        Me.suffixSBhoechst.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixSBhoechst.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixSBhoechst.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixSBhoechst.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixSBhoechst.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixSBhoechst.Location = New System.Drawing.Point(503, 49)
        Me.suffixSBhoechst.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixSBhoechst.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixSBhoechst.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.suffixSBhoechst.Name = "suffixSBhoechst"
        Me.suffixSBhoechst.Size = New System.Drawing.Size(8, 16)
        Me.suffixSBhoechst.TabIndex = 9
        Me.suffixSBhoechst.Text = "€"
        '
        'curSB_P_Min
        '
        Me.curSB_P_Min.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_P_Min.EditValue = ""
        Me.curSB_P_Min.Enabled = False
        Me.curSB_P_Min.Fehlermeldung = Nothing
        Me.curSB_P_Min.HideValueByDisabling = False
        Me.curSB_P_Min.IsError = False
        Me.curSB_P_Min.IsPflichtfeld = False
        Me.curSB_P_Min.IsReadOnly = False
        Me.curSB_P_Min.KillValueByDisabling = False
        Me.curSB_P_Min.Location = New System.Drawing.Point(317, 45)
        Me.curSB_P_Min.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curSB_P_Min.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSB_P_Min.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_P_Min.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSB_P_Min.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSB_P_Min.Name = "curSB_P_Min"
        Me.curSB_P_Min.NullByDisabled = True
        Me.curSB_P_Min.NumericFormat = "n0"
        Me.curSB_P_Min.Precision = 0
        Me.curSB_P_Min.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSB_P_Min.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_P_Min.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Min.Properties.Appearance.Options.UseFont = True
        Me.curSB_P_Min.Properties.Appearance.Options.UseForeColor = True
        Me.curSB_P_Min.Properties.Appearance.Options.UseTextOptions = True
        Me.curSB_P_Min.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_P_Min.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_P_Min.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_P_Min.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Min.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSB_P_Min.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSB_P_Min.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSB_P_Min.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSB_P_Min.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_P_Min.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_P_Min.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_P_Min.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Min.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSB_P_Min.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSB_P_Min.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_P_Min.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_P_Min.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Min.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSB_P_Min.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSB_P_Min.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSB_P_Min.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSB_P_Min.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSB_P_Min.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_P_Min.Properties.AutoHeight = False
        Me.curSB_P_Min.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curSB_P_Min.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSB_P_Min.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSB_P_Min.Round1000 = False
        Me.curSB_P_Min.ShowErrorMsg = True
        Me.curSB_P_Min.ShowZeroValue = False
        Me.curSB_P_Min.Size = New System.Drawing.Size(80, 25)
        Me.curSB_P_Min.TabIndex = 5
        '
        'suffixSBmind
        '
        Me.suffixSBmind.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixSBmind.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixSBmind.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixSBmind.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixSBmind.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixSBmind.Location = New System.Drawing.Point(401, 49)
        Me.suffixSBmind.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixSBmind.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixSBmind.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.suffixSBmind.Name = "suffixSBmind"
        Me.suffixSBmind.Size = New System.Drawing.Size(8, 16)
        Me.suffixSBmind.TabIndex = 6
        Me.suffixSBmind.Text = "€"
        '
        'curSB_P_Betrag
        '
        Me.curSB_P_Betrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSB_P_Betrag.EditValue = ""
        Me.curSB_P_Betrag.Enabled = False
        Me.curSB_P_Betrag.Fehlermeldung = Nothing
        Me.curSB_P_Betrag.HideValueByDisabling = False
        Me.curSB_P_Betrag.IsError = False
        Me.curSB_P_Betrag.IsPflichtfeld = False
        Me.curSB_P_Betrag.IsReadOnly = False
        Me.curSB_P_Betrag.KillValueByDisabling = False
        Me.curSB_P_Betrag.Location = New System.Drawing.Point(210, 45)
        Me.curSB_P_Betrag.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curSB_P_Betrag.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.curSB_P_Betrag.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.curSB_P_Betrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSB_P_Betrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSB_P_Betrag.Name = "curSB_P_Betrag"
        Me.curSB_P_Betrag.NullByDisabled = True
        Me.curSB_P_Betrag.NumericFormat = "n0"
        Me.curSB_P_Betrag.Precision = 0
        Me.curSB_P_Betrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSB_P_Betrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_P_Betrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Betrag.Properties.Appearance.Options.UseFont = True
        Me.curSB_P_Betrag.Properties.Appearance.Options.UseForeColor = True
        Me.curSB_P_Betrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curSB_P_Betrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_P_Betrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_P_Betrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSB_P_Betrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Betrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSB_P_Betrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSB_P_Betrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSB_P_Betrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSB_P_Betrag.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curSB_P_Betrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_P_Betrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_P_Betrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Betrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSB_P_Betrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSB_P_Betrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSB_P_Betrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curSB_P_Betrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSB_P_Betrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSB_P_Betrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSB_P_Betrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSB_P_Betrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSB_P_Betrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSB_P_Betrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSB_P_Betrag.Properties.AutoHeight = False
        Me.curSB_P_Betrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curSB_P_Betrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSB_P_Betrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSB_P_Betrag.Round1000 = False
        Me.curSB_P_Betrag.ShowErrorMsg = True
        Me.curSB_P_Betrag.ShowZeroValue = False
        Me.curSB_P_Betrag.Size = New System.Drawing.Size(80, 25)
        Me.curSB_P_Betrag.TabIndex = 2
        '
        'suffixSelbstbehaltBetrag
        '
        Me.suffixSelbstbehaltBetrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixSelbstbehaltBetrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixSelbstbehaltBetrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixSelbstbehaltBetrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixSelbstbehaltBetrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixSelbstbehaltBetrag.Location = New System.Drawing.Point(294, 49)
        Me.suffixSelbstbehaltBetrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixSelbstbehaltBetrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixSelbstbehaltBetrag.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.suffixSelbstbehaltBetrag.Name = "suffixSelbstbehaltBetrag"
        Me.suffixSelbstbehaltBetrag.Size = New System.Drawing.Size(13, 14)
        Me.suffixSelbstbehaltBetrag.TabIndex = 3
        Me.suffixSelbstbehaltBetrag.Text = "%"
        '
        'lblSelbstbehaltBetrag
        '
        Me.lblSelbstbehaltBetrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSelbstbehaltBetrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSelbstbehaltBetrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSelbstbehaltBetrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSelbstbehaltBetrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSelbstbehaltBetrag.Location = New System.Drawing.Point(210, 28)
        Me.lblSelbstbehaltBetrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSelbstbehaltBetrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSelbstbehaltBetrag.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblSelbstbehaltBetrag.Name = "lblSelbstbehaltBetrag"
        Me.lblSelbstbehaltBetrag.Size = New System.Drawing.Size(100, 16)
        Me.lblSelbstbehaltBetrag.TabIndex = 1
        Me.lblSelbstbehaltBetrag.Text = "Selbstbehalt"
        '
        'memoDeckungserweiterungSBSV
        '
        Me.memoDeckungserweiterungSBSV.EditValue = ""
        Me.memoDeckungserweiterungSBSV.Enabled = False
        Me.memoDeckungserweiterungSBSV.Location = New System.Drawing.Point(37, 180)
        Me.memoDeckungserweiterungSBSV.Name = "memoDeckungserweiterungSBSV"
        Me.memoDeckungserweiterungSBSV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoDeckungserweiterungSBSV.Properties.Appearance.Options.UseFont = True
        Me.memoDeckungserweiterungSBSV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.memoDeckungserweiterungSBSV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoDeckungserweiterungSBSV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.memoDeckungserweiterungSBSV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.memoDeckungserweiterungSBSV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.memoDeckungserweiterungSBSV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.memoDeckungserweiterungSBSV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.memoDeckungserweiterungSBSV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.memoDeckungserweiterungSBSV.Size = New System.Drawing.Size(536, 50)
        Me.memoDeckungserweiterungSBSV.TabIndex = 26
        '
        'chkDeckungserweiterungSBSV
        '
        Me.chkDeckungserweiterungSBSV.Fehlermeldung = Nothing
        Me.chkDeckungserweiterungSBSV.IsError = False
        Me.chkDeckungserweiterungSBSV.IsPflichtfeld = False
        Me.chkDeckungserweiterungSBSV.KillCheckByDisabling = False
        Me.chkDeckungserweiterungSBSV.Location = New System.Drawing.Point(17, 153)
        Me.chkDeckungserweiterungSBSV.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkDeckungserweiterungSBSV.Name = "chkDeckungserweiterungSBSV"
        Me.chkDeckungserweiterungSBSV.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkDeckungserweiterungSBSV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserweiterungSBSV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserweiterungSBSV.Properties.Appearance.Options.UseBackColor = True
        Me.chkDeckungserweiterungSBSV.Properties.Appearance.Options.UseFont = True
        Me.chkDeckungserweiterungSBSV.Properties.Appearance.Options.UseForeColor = True
        Me.chkDeckungserweiterungSBSV.Properties.Appearance.Options.UseTextOptions = True
        Me.chkDeckungserweiterungSBSV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkDeckungserweiterungSBSV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserweiterungSBSV.Properties.AutoWidth = True
        Me.chkDeckungserweiterungSBSV.Properties.Caption = "Sonstige Vereinbarung zu Selbstbehalten"
        Me.chkDeckungserweiterungSBSV.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkDeckungserweiterungSBSV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkDeckungserweiterungSBSV.Size = New System.Drawing.Size(285, 19)
        Me.chkDeckungserweiterungSBSV.TabIndex = 25
        '
        'info02Selbstbehalte
        '
        Me.info02Selbstbehalte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info02Selbstbehalte.Image = CType(resources.GetObject("info02Selbstbehalte.Image"), System.Drawing.Image)
        Me.info02Selbstbehalte.Location = New System.Drawing.Point(923, 18)
        Me.info02Selbstbehalte.Margin = New System.Windows.Forms.Padding(0)
        Me.info02Selbstbehalte.Name = "info02Selbstbehalte"
        Me.info02Selbstbehalte.Size = New System.Drawing.Size(14, 14)
        Me.info02Selbstbehalte.TabIndex = 19
        Me.info02Selbstbehalte.TabStop = False
        Me.info02Selbstbehalte.Visible = False
        '
        'grp01Zusatzwagnisse
        '
        Me.grp01Zusatzwagnisse.AktivesPanel = True
        Me.grp01Zusatzwagnisse.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp01Zusatzwagnisse.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp01Zusatzwagnisse.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01Zusatzwagnisse.Appearance.Options.UseBackColor = True
        Me.grp01Zusatzwagnisse.Appearance.Options.UseBorderColor = True
        Me.grp01Zusatzwagnisse.Appearance.Options.UseFont = True
        Me.grp01Zusatzwagnisse.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01Zusatzwagnisse.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp01Zusatzwagnisse.AppearanceCaption.Options.UseFont = True
        Me.grp01Zusatzwagnisse.AppearanceCaption.Options.UseForeColor = True
        Me.grp01Zusatzwagnisse.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01Zusatzwagnisse.Controls.Add(Me.lblDeckungserw01)
        Me.grp01Zusatzwagnisse.Controls.Add(Me.curDeckungserw01)
        Me.grp01Zusatzwagnisse.Controls.Add(Me.lblBeitragUHVOpt01)
        Me.grp01Zusatzwagnisse.Controls.Add(Me.suffixBeitragUHVOpt01)
        Me.grp01Zusatzwagnisse.Controls.Add(Me.cmdAddDetailDeckungserw01)
        Me.grp01Zusatzwagnisse.Controls.Add(Me.objDetailUHVUSVSonstigeTankanlagen1)
        Me.grp01Zusatzwagnisse.Controls.Add(Me.chkDeckungserw01)
        Me.grp01Zusatzwagnisse.Controls.Add(Me.info01Zusatzwagnisse)
        Me.grp01Zusatzwagnisse.FireScrollEventOnMouseWheel = True
        Me.grp01Zusatzwagnisse.Label = "Nebenwagnisse, Zusatzwagnisse und Deckungserweiterungen"
        Me.grp01Zusatzwagnisse.Location = New System.Drawing.Point(0, 0)
        Me.grp01Zusatzwagnisse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01Zusatzwagnisse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01Zusatzwagnisse.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01Zusatzwagnisse.Name = "grp01Zusatzwagnisse"
        Me.grp01Zusatzwagnisse.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01Zusatzwagnisse.Size = New System.Drawing.Size(944, 185)
        Me.grp01Zusatzwagnisse.TabIndex = 0
        '
        'lblDeckungserw01
        '
        Me.lblDeckungserw01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblDeckungserw01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDeckungserw01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDeckungserw01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblDeckungserw01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDeckungserw01.Location = New System.Drawing.Point(37, 35)
        Me.lblDeckungserw01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblDeckungserw01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDeckungserw01.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblDeckungserw01.Name = "lblDeckungserw01"
        Me.lblDeckungserw01.Size = New System.Drawing.Size(308, 28)
        Me.lblDeckungserw01.TabIndex = 1
        Me.lblDeckungserw01.Text = "Es sollen Nebenwagnisse, Zusatzwagnisse und Deckungserweiterungen hinzugefügt wer" & _
            "den." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'curDeckungserw01
        '
        Me.curDeckungserw01.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curDeckungserw01.EditValue = ""
        Me.curDeckungserw01.Fehlermeldung = Nothing
        Me.curDeckungserw01.HideValueByDisabling = False
        Me.curDeckungserw01.IsError = False
        Me.curDeckungserw01.IsPflichtfeld = False
        Me.curDeckungserw01.IsReadOnly = True
        Me.curDeckungserw01.KillValueByDisabling = True
        Me.curDeckungserw01.Location = New System.Drawing.Point(812, 32)
        Me.curDeckungserw01.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curDeckungserw01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curDeckungserw01.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curDeckungserw01.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curDeckungserw01.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curDeckungserw01.Name = "curDeckungserw01"
        Me.curDeckungserw01.NullByDisabled = True
        Me.curDeckungserw01.NumericFormat = "n2"
        Me.curDeckungserw01.Precision = 2
        Me.curDeckungserw01.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curDeckungserw01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curDeckungserw01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curDeckungserw01.Properties.Appearance.Options.UseFont = True
        Me.curDeckungserw01.Properties.Appearance.Options.UseForeColor = True
        Me.curDeckungserw01.Properties.Appearance.Options.UseTextOptions = True
        Me.curDeckungserw01.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curDeckungserw01.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curDeckungserw01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curDeckungserw01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curDeckungserw01.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curDeckungserw01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curDeckungserw01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curDeckungserw01.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curDeckungserw01.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curDeckungserw01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curDeckungserw01.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curDeckungserw01.Properties.AppearanceFocused.Options.UseFont = True
        Me.curDeckungserw01.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curDeckungserw01.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curDeckungserw01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curDeckungserw01.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curDeckungserw01.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curDeckungserw01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curDeckungserw01.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curDeckungserw01.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curDeckungserw01.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curDeckungserw01.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curDeckungserw01.Properties.AutoHeight = False
        Me.curDeckungserw01.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curDeckungserw01.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curDeckungserw01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curDeckungserw01.Properties.ReadOnly = True
        Me.curDeckungserw01.Round1000 = False
        Me.curDeckungserw01.ShowErrorMsg = True
        Me.curDeckungserw01.ShowZeroValue = False
        Me.curDeckungserw01.Size = New System.Drawing.Size(80, 25)
        Me.curDeckungserw01.TabIndex = 5
        Me.curDeckungserw01.TabStop = False
        '
        'lblBeitragUHVOpt01
        '
        Me.lblBeitragUHVOpt01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitragUHVOpt01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragUHVOpt01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragUHVOpt01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBeitragUHVOpt01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBeitragUHVOpt01.Location = New System.Drawing.Point(677, 36)
        Me.lblBeitragUHVOpt01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragUHVOpt01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragUHVOpt01.Margin = New System.Windows.Forms.Padding(10, 8, 0, 8)
        Me.lblBeitragUHVOpt01.Name = "lblBeitragUHVOpt01"
        Me.lblBeitragUHVOpt01.Size = New System.Drawing.Size(125, 16)
        Me.lblBeitragUHVOpt01.TabIndex = 4
        Me.lblBeitragUHVOpt01.Text = "Jahresnettobeitrag"
        '
        'suffixBeitragUHVOpt01
        '
        Me.suffixBeitragUHVOpt01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBeitragUHVOpt01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBeitragUHVOpt01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBeitragUHVOpt01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixBeitragUHVOpt01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBeitragUHVOpt01.Location = New System.Drawing.Point(896, 36)
        Me.suffixBeitragUHVOpt01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBeitragUHVOpt01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBeitragUHVOpt01.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBeitragUHVOpt01.Name = "suffixBeitragUHVOpt01"
        Me.suffixBeitragUHVOpt01.Size = New System.Drawing.Size(8, 16)
        Me.suffixBeitragUHVOpt01.TabIndex = 6
        Me.suffixBeitragUHVOpt01.Text = "€"
        '
        'cmdAddDetailDeckungserw01
        '
        Me.cmdAddDetailDeckungserw01.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddDetailDeckungserw01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdAddDetailDeckungserw01.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddDetailDeckungserw01.Appearance.Options.UseBackColor = True
        Me.cmdAddDetailDeckungserw01.Appearance.Options.UseFont = True
        Me.cmdAddDetailDeckungserw01.Appearance.Options.UseForeColor = True
        Me.cmdAddDetailDeckungserw01.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddDetailDeckungserw01.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAddDetailDeckungserw01.Enabled = False
        Me.cmdAddDetailDeckungserw01.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAddDetailDeckungserw01.Location = New System.Drawing.Point(650, 150)
        Me.cmdAddDetailDeckungserw01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddDetailDeckungserw01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddDetailDeckungserw01.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdAddDetailDeckungserw01.Name = "cmdAddDetailDeckungserw01"
        Me.cmdAddDetailDeckungserw01.Size = New System.Drawing.Size(133, 20)
        Me.cmdAddDetailDeckungserw01.TabIndex = 3
        Me.cmdAddDetailDeckungserw01.Text = "Wagnis hinzufügen"
        '
        'objDetailUHVUSVSonstigeTankanlagen1
        '
        Me.objDetailUHVUSVSonstigeTankanlagen1.AllowDelete = True
        Me.objDetailUHVUSVSonstigeTankanlagen1.AllowEdit = False
        Me.objDetailUHVUSVSonstigeTankanlagen1.BackColor = System.Drawing.Color.Transparent
        Me.objDetailUHVUSVSonstigeTankanlagen1.Enabled = False
        Me.objDetailUHVUSVSonstigeTankanlagen1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objDetailUHVUSVSonstigeTankanlagen1.IsDeckungserweiterung = True
        Me.objDetailUHVUSVSonstigeTankanlagen1.LfdNummer = 1
        Me.objDetailUHVUSVSonstigeTankanlagen1.Location = New System.Drawing.Point(37, 76)
        Me.objDetailUHVUSVSonstigeTankanlagen1.Name = "objDetailUHVUSVSonstigeTankanlagen1"
        Me.objDetailUHVUSVSonstigeTankanlagen1.ShowCaptionLine = True
        Me.objDetailUHVUSVSonstigeTankanlagen1.ShowDataRow = True
        Me.objDetailUHVUSVSonstigeTankanlagen1.Size = New System.Drawing.Size(855, 66)
        Me.objDetailUHVUSVSonstigeTankanlagen1.TabIndex = 2
        '
        'chkDeckungserw01
        '
        Me.chkDeckungserw01.Fehlermeldung = Nothing
        Me.chkDeckungserw01.IsError = False
        Me.chkDeckungserw01.IsPflichtfeld = False
        Me.chkDeckungserw01.KillCheckByDisabling = False
        Me.chkDeckungserw01.Location = New System.Drawing.Point(17, 33)
        Me.chkDeckungserw01.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkDeckungserw01.Name = "chkDeckungserw01"
        Me.chkDeckungserw01.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkDeckungserw01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw01.Properties.Appearance.Options.UseBackColor = True
        Me.chkDeckungserw01.Properties.Appearance.Options.UseFont = True
        Me.chkDeckungserw01.Properties.Appearance.Options.UseForeColor = True
        Me.chkDeckungserw01.Properties.Appearance.Options.UseTextOptions = True
        Me.chkDeckungserw01.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkDeckungserw01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkDeckungserw01.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkDeckungserw01.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw01.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw01.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkDeckungserw01.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkDeckungserw01.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkDeckungserw01.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkDeckungserw01.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkDeckungserw01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkDeckungserw01.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkDeckungserw01.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkDeckungserw01.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkDeckungserw01.Properties.AutoWidth = True
        Me.chkDeckungserw01.Properties.Caption = ""
        Me.chkDeckungserw01.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkDeckungserw01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkDeckungserw01.Size = New System.Drawing.Size(23, 19)
        Me.chkDeckungserw01.TabIndex = 0
        '
        'info01Zusatzwagnisse
        '
        Me.info01Zusatzwagnisse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info01Zusatzwagnisse.Image = CType(resources.GetObject("info01Zusatzwagnisse.Image"), System.Drawing.Image)
        Me.info01Zusatzwagnisse.Location = New System.Drawing.Point(355, 35)
        Me.info01Zusatzwagnisse.Margin = New System.Windows.Forms.Padding(0)
        Me.info01Zusatzwagnisse.Name = "info01Zusatzwagnisse"
        Me.info01Zusatzwagnisse.Size = New System.Drawing.Size(14, 14)
        Me.info01Zusatzwagnisse.TabIndex = 19
        Me.info01Zusatzwagnisse.TabStop = False
        Me.info01Zusatzwagnisse.Visible = False
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'ucPanelDeckungserweiterungen
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp03Auslandsschaeden)
        Me.Controls.Add(Me.grp02Selbstbehalte)
        Me.Controls.Add(Me.grp01Zusatzwagnisse)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "ucPanelDeckungserweiterungen"
        Me.Size = New System.Drawing.Size(944, 704)
        CType(Me.grp03Auslandsschaeden, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03Auslandsschaeden.ResumeLayout(False)
        Me.grp03Auslandsschaeden.PerformLayout()
        CType(Me.memoDeckungserw02b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDeckungserw02b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curDeckungserw02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDeckungserw02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info03Auslandsschaeden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02Selbstbehalte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02Selbstbehalte.ResumeLayout(False)
        Me.grp02Selbstbehalte.PerformLayout()
        CType(Me.chkSB_V.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSB_S.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSB_P.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSB_V_Max.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSB_V_Min.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSB_V_Betrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSB_S_Max.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSB_S_Min.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSB_S_Betrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSB_P_Max.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSB_P_Min.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSB_P_Betrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoDeckungserweiterungSBSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDeckungserweiterungSBSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info02Selbstbehalte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01Zusatzwagnisse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01Zusatzwagnisse.ResumeLayout(False)
        Me.grp01Zusatzwagnisse.PerformLayout()
        CType(Me.curDeckungserw01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDeckungserw01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info01Zusatzwagnisse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

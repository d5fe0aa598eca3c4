Partial Class panelFragebogenElem
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelFragebogenElem))
        Me.grpFragebogenC_Elementar = New Tarifrechner.genGroupBox()
        Me.txtFB_FrageC1_2 = New Tarifrechner.genTextEdit()
        Me.lblFB_FrageC1_1 = New Tarifrechner.genLabel()
        Me.optFB_FrageC8 = New Tarifrechner.genOptionBox()
        Me.txtFB_FrageC8_1 = New Tarifrechner.genTextEdit()
        Me.lblFB_FrageC8_1 = New Tarifrechner.genLabel()
        Me.lblFB_FrageC8 = New Tarifrechner.genLabel()
        Me.txtFB_FrageC10_1 = New Tarifrechner.genTextEdit()
        Me.optFB_FrageC9 = New Tarifrechner.genOptionBox()
        Me.lblFB_FrageC10_1 = New Tarifrechner.genLabel()
        Me.lblFB_FrageC9 = New Tarifrechner.genLabel()
        Me.optFB_FrageC10 = New Tarifrechner.genOptionBox()
        Me.txtFB_FrageC9_4 = New Tarifrechner.genTextEdit()
        Me.lblFB_FrageC10 = New Tarifrechner.genLabel()
        Me.txtFB_FrageC9_3 = New Tarifrechner.genTextEdit()
        Me.lblFB_FrageC9_4 = New Tarifrechner.genLabel()
        Me.txtFB_FrageC9_2 = New Tarifrechner.genTextEdit()
        Me.lblFB_FrageC9_3 = New Tarifrechner.genLabel()
        Me.txtFB_FrageC9_1 = New Tarifrechner.genTextEdit()
        Me.lblFB_FrageC9_2 = New Tarifrechner.genLabel()
        Me.optFB_FrageC6 = New Tarifrechner.genOptionBox()
        Me.txtFB_FrageC6_1 = New Tarifrechner.genTextEdit()
        Me.lblFB_FrageC9_1 = New Tarifrechner.genLabel()
        Me.lblFB_FrageC6 = New Tarifrechner.genLabel()
        Me.lblFB_FrageC6_1 = New Tarifrechner.genLabel()
        Me.txtFB_FrageC1_1 = New Tarifrechner.genTextEdit()
        Me.lblFB_FrageC1_2 = New Tarifrechner.genLabel()
        Me.optFB_FrageC1 = New Tarifrechner.genOptionBox()
        Me.txtFB_FrageC1_3 = New Tarifrechner.genTextEdit()
        Me.unitFB_FrageC1_3 = New Tarifrechner.genLabel()
        Me.lblFB_FrageC1_3 = New Tarifrechner.genLabel()
        Me.optFB_FrageC3 = New Tarifrechner.genOptionBox()
        Me.txtFB_FrageC5 = New Tarifrechner.genTextEdit()
        Me.optFB_FrageC2 = New Tarifrechner.genOptionBox()
        Me.lblFB_FrageC5 = New Tarifrechner.genLabel()
        Me.optFB_FrageC7 = New Tarifrechner.genOptionBox()
        Me.lblFB_FrageC3 = New Tarifrechner.genLabel()
        Me.txtFB_FrageC4_1 = New Tarifrechner.genTextEdit()
        Me.lblFB_FrageC7 = New Tarifrechner.genLabel()
        Me.optFB_FrageC4 = New Tarifrechner.genOptionBox()
        Me.unitFB_FrageC4_1 = New Tarifrechner.genLabel()
        Me.lblFB_FrageC4_1 = New Tarifrechner.genLabel()
        Me.lblFB_FrageC4 = New Tarifrechner.genLabel()
        Me.lblFB_FrageC2 = New Tarifrechner.genLabel()
        Me.lblFB_FrageC1 = New Tarifrechner.genLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.grpFragebogenC_Elementar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFragebogenC_Elementar.SuspendLayout()
        CType(Me.txtFB_FrageC1_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageC8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC8_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC10_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageC9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageC10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC9_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC9_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC9_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC9_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageC6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC6_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC1_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC1_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageC7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageC4_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpFragebogenC_Elementar
        '
        Me.grpFragebogenC_Elementar.AktivesPanel = False
        Me.grpFragebogenC_Elementar.Appearance.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpFragebogenC_Elementar.Appearance.BorderColor = Global.Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpFragebogenC_Elementar.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFragebogenC_Elementar.Appearance.Options.UseBackColor = True
        Me.grpFragebogenC_Elementar.Appearance.Options.UseBorderColor = True
        Me.grpFragebogenC_Elementar.Appearance.Options.UseFont = True
        Me.grpFragebogenC_Elementar.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFragebogenC_Elementar.AppearanceCaption.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpFragebogenC_Elementar.AppearanceCaption.Options.UseFont = True
        Me.grpFragebogenC_Elementar.AppearanceCaption.Options.UseForeColor = True
        Me.grpFragebogenC_Elementar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC1_2)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC1_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.optFB_FrageC8)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC8_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC8_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC8)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC10_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.optFB_FrageC9)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC10_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC9)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.optFB_FrageC10)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC9_4)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC10)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC9_3)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC9_4)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC9_2)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC9_3)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC9_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC9_2)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.optFB_FrageC6)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC6_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC9_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC6)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC6_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC1_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC1_2)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.optFB_FrageC1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC1_3)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.unitFB_FrageC1_3)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC1_3)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.optFB_FrageC3)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC5)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.optFB_FrageC2)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC5)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.optFB_FrageC7)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC3)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.txtFB_FrageC4_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC7)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.optFB_FrageC4)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.unitFB_FrageC4_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC4_1)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC4)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC2)
        Me.grpFragebogenC_Elementar.Controls.Add(Me.lblFB_FrageC1)
        Me.grpFragebogenC_Elementar.Label = "Fragen zur Elementar-/BU-Versicherung"
        Me.grpFragebogenC_Elementar.Location = New System.Drawing.Point(0, 0)
        Me.grpFragebogenC_Elementar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpFragebogenC_Elementar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpFragebogenC_Elementar.Margin = New System.Windows.Forms.Padding(5)
        Me.grpFragebogenC_Elementar.Name = "grpFragebogenC_Elementar"
        Me.grpFragebogenC_Elementar.Padding = New System.Windows.Forms.Padding(5)
        Me.grpFragebogenC_Elementar.Size = New System.Drawing.Size(944, 827)
        Me.grpFragebogenC_Elementar.TabIndex = 0
        Me.grpFragebogenC_Elementar.UseDisabledStatePainter = False
        '
        'txtFB_FrageC1_2
        '
        Me.txtFB_FrageC1_2.Enabled = False
        Me.txtFB_FrageC1_2.Fehlermeldung = Nothing
        Me.txtFB_FrageC1_2.HideValueByDisabling = True
        Me.txtFB_FrageC1_2.IsError = False
        Me.txtFB_FrageC1_2.IsPflichtfeld = False
        Me.txtFB_FrageC1_2.IsReadOnly = False
        Me.txtFB_FrageC1_2.KillValueByDisabling = False
        Me.txtFB_FrageC1_2.Location = New System.Drawing.Point(467, 110)
        Me.txtFB_FrageC1_2.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageC1_2.Name = "txtFB_FrageC1_2"
        Me.txtFB_FrageC1_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_2.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC1_2.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC1_2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC1_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC1_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC1_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC1_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC1_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC1_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC1_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC1_2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC1_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC1_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC1_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC1_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC1_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC1_2.Properties.AutoHeight = False
        Me.txtFB_FrageC1_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC1_2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC1_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC1_2.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageC1_2.TabIndex = 5
        '
        'lblFB_FrageC1_1
        '
        Me.lblFB_FrageC1_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC1_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC1_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC1_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC1_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC1_1.Location = New System.Drawing.Point(27, 83)
        Me.lblFB_FrageC1_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC1_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC1_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC1_1.Name = "lblFB_FrageC1_1"
        Me.lblFB_FrageC1_1.Size = New System.Drawing.Size(180, 14)
        Me.lblFB_FrageC1_1.TabIndex = 2
        Me.lblFB_FrageC1_1.Text = "Wenn ja, Art des Gewässers"
        '
        'optFB_FrageC8
        '
        Me.optFB_FrageC8.Location = New System.Drawing.Point(467, 493)
        Me.optFB_FrageC8.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageC8.Name = "optFB_FrageC8"
        Me.optFB_FrageC8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageC8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC8.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageC8.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageC8.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageC8.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageC8.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageC8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageC8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageC8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC8.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageC8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageC8.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageC8.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageC8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageC8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageC8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageC8.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageC8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageC8.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageC8.TabIndex = 27
        '
        'txtFB_FrageC8_1
        '
        Me.txtFB_FrageC8_1.Enabled = False
        Me.txtFB_FrageC8_1.Fehlermeldung = Nothing
        Me.txtFB_FrageC8_1.HideValueByDisabling = True
        Me.txtFB_FrageC8_1.IsError = False
        Me.txtFB_FrageC8_1.IsPflichtfeld = False
        Me.txtFB_FrageC8_1.IsReadOnly = False
        Me.txtFB_FrageC8_1.KillValueByDisabling = False
        Me.txtFB_FrageC8_1.Location = New System.Drawing.Point(467, 534)
        Me.txtFB_FrageC8_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageC8_1.Name = "txtFB_FrageC8_1"
        Me.txtFB_FrageC8_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC8_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC8_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC8_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC8_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC8_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC8_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC8_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC8_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC8_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC8_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC8_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC8_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC8_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC8_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC8_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC8_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC8_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC8_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC8_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC8_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC8_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC8_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC8_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC8_1.Properties.AutoHeight = False
        Me.txtFB_FrageC8_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC8_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC8_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC8_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageC8_1.TabIndex = 29
        '
        'lblFB_FrageC8_1
        '
        Me.lblFB_FrageC8_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC8_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC8_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC8_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC8_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC8_1.Location = New System.Drawing.Point(27, 539)
        Me.lblFB_FrageC8_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC8_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC8_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC8_1.Name = "lblFB_FrageC8_1"
        Me.lblFB_FrageC8_1.Size = New System.Drawing.Size(112, 14)
        Me.lblFB_FrageC8_1.TabIndex = 28
        Me.lblFB_FrageC8_1.Text = "Wenn ja, welche?"
        '
        'lblFB_FrageC8
        '
        Me.lblFB_FrageC8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC8.Location = New System.Drawing.Point(12, 497)
        Me.lblFB_FrageC8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC8.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC8.Name = "lblFB_FrageC8"
        Me.lblFB_FrageC8.Size = New System.Drawing.Size(446, 32)
        Me.lblFB_FrageC8.TabIndex = 26
        Me.lblFB_FrageC8.Text = "9. Gibt es Schutzmaßnahmen gegen Erdbeben, Erdfall, Erdrutsch," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Schneedruck, Lawinen oder Vulkan" & _
            "ausbruch?"
        '
        'txtFB_FrageC10_1
        '
        Me.txtFB_FrageC10_1.Enabled = False
        Me.txtFB_FrageC10_1.Fehlermeldung = Nothing
        Me.txtFB_FrageC10_1.HideValueByDisabling = True
        Me.txtFB_FrageC10_1.IsError = False
        Me.txtFB_FrageC10_1.IsPflichtfeld = False
        Me.txtFB_FrageC10_1.IsReadOnly = False
        Me.txtFB_FrageC10_1.KillValueByDisabling = False
        Me.txtFB_FrageC10_1.Location = New System.Drawing.Point(467, 787)
        Me.txtFB_FrageC10_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageC10_1.Name = "txtFB_FrageC10_1"
        Me.txtFB_FrageC10_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC10_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC10_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC10_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC10_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC10_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC10_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC10_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC10_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC10_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC10_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC10_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC10_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC10_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC10_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC10_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC10_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC10_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC10_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC10_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC10_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC10_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC10_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC10_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC10_1.Properties.AutoHeight = False
        Me.txtFB_FrageC10_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC10_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC10_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC10_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageC10_1.TabIndex = 42
        '
        'optFB_FrageC9
        '
        Me.optFB_FrageC9.Location = New System.Drawing.Point(467, 573)
        Me.optFB_FrageC9.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageC9.Name = "optFB_FrageC9"
        Me.optFB_FrageC9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageC9.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC9.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageC9.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageC9.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageC9.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageC9.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageC9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageC9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageC9.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC9.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageC9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageC9.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageC9.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC9.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageC9.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageC9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageC9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageC9.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageC9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageC9.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageC9.TabIndex = 31
        '
        'lblFB_FrageC10_1
        '
        Me.lblFB_FrageC10_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC10_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC10_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC10_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC10_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC10_1.Location = New System.Drawing.Point(37, 792)
        Me.lblFB_FrageC10_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC10_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC10_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC10_1.Name = "lblFB_FrageC10_1"
        Me.lblFB_FrageC10_1.Size = New System.Drawing.Size(112, 14)
        Me.lblFB_FrageC10_1.TabIndex = 41
        Me.lblFB_FrageC10_1.Text = "Wenn ja, welche?"
        '
        'lblFB_FrageC9
        '
        Me.lblFB_FrageC9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC9.Location = New System.Drawing.Point(12, 570)
        Me.lblFB_FrageC9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC9.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC9.Name = "lblFB_FrageC9"
        Me.lblFB_FrageC9.Size = New System.Drawing.Size(448, 44)
        Me.lblFB_FrageC9.TabIndex = 30
        Me.lblFB_FrageC9.Text = "10. War das Versicherungsgrundstück in den letzten 10 Jahren von" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      ein" & _
            "em Schaden durch Überschwemmung, Rückstau, Erdbeben," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      Erdrutsch, Schneedruck, Lawinen o" & _
            "der Vulkanausbruch betroffen?"
        '
        'optFB_FrageC10
        '
        Me.optFB_FrageC10.Enabled = False
        Me.optFB_FrageC10.Location = New System.Drawing.Point(467, 755)
        Me.optFB_FrageC10.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageC10.Name = "optFB_FrageC10"
        Me.optFB_FrageC10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageC10.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC10.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageC10.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageC10.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageC10.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageC10.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageC10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageC10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageC10.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC10.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC10.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC10.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageC10.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageC10.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageC10.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC10.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC10.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC10.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageC10.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageC10.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageC10.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageC10.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageC10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageC10.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageC10.TabIndex = 40
        '
        'txtFB_FrageC9_4
        '
        Me.txtFB_FrageC9_4.Enabled = False
        Me.txtFB_FrageC9_4.Fehlermeldung = Nothing
        Me.txtFB_FrageC9_4.HideValueByDisabling = True
        Me.txtFB_FrageC9_4.IsError = False
        Me.txtFB_FrageC9_4.IsPflichtfeld = False
        Me.txtFB_FrageC9_4.IsReadOnly = False
        Me.txtFB_FrageC9_4.KillValueByDisabling = False
        Me.txtFB_FrageC9_4.Location = New System.Drawing.Point(467, 723)
        Me.txtFB_FrageC9_4.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageC9_4.Name = "txtFB_FrageC9_4"
        Me.txtFB_FrageC9_4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_4.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC9_4.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC9_4.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_FrageC9_4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_FrageC9_4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC9_4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC9_4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC9_4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC9_4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC9_4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC9_4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_4.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC9_4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC9_4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC9_4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC9_4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC9_4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC9_4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC9_4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC9_4.Properties.AutoHeight = False
        Me.txtFB_FrageC9_4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC9_4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC9_4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC9_4.Size = New System.Drawing.Size(100, 25)
        Me.txtFB_FrageC9_4.TabIndex = 38
        '
        'lblFB_FrageC10
        '
        Me.lblFB_FrageC10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC10.Location = New System.Drawing.Point(10, 759)
        Me.lblFB_FrageC10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC10.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC10.Name = "lblFB_FrageC10"
        Me.lblFB_FrageC10.Size = New System.Drawing.Size(367, 16)
        Me.lblFB_FrageC10.TabIndex = 39
        Me.lblFB_FrageC10.Text = "11. Wurden nach diesen Schäden Schutzmaßnahmen getroffen?"
        '
        'txtFB_FrageC9_3
        '
        Me.txtFB_FrageC9_3.Enabled = False
        Me.txtFB_FrageC9_3.Fehlermeldung = Nothing
        Me.txtFB_FrageC9_3.HideValueByDisabling = True
        Me.txtFB_FrageC9_3.IsError = False
        Me.txtFB_FrageC9_3.IsPflichtfeld = False
        Me.txtFB_FrageC9_3.IsReadOnly = False
        Me.txtFB_FrageC9_3.KillValueByDisabling = False
        Me.txtFB_FrageC9_3.Location = New System.Drawing.Point(467, 691)
        Me.txtFB_FrageC9_3.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageC9_3.Name = "txtFB_FrageC9_3"
        Me.txtFB_FrageC9_3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_3.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC9_3.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC9_3.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_FrageC9_3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_FrageC9_3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC9_3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC9_3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC9_3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC9_3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC9_3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC9_3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_3.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC9_3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC9_3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC9_3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC9_3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC9_3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC9_3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC9_3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC9_3.Properties.AutoHeight = False
        Me.txtFB_FrageC9_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC9_3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC9_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC9_3.Properties.MaxLength = 2
        Me.txtFB_FrageC9_3.Size = New System.Drawing.Size(40, 25)
        Me.txtFB_FrageC9_3.TabIndex = 36
        '
        'lblFB_FrageC9_4
        '
        Me.lblFB_FrageC9_4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC9_4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC9_4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC9_4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC9_4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC9_4.Location = New System.Drawing.Point(37, 728)
        Me.lblFB_FrageC9_4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC9_4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC9_4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC9_4.Name = "lblFB_FrageC9_4"
        Me.lblFB_FrageC9_4.Size = New System.Drawing.Size(177, 14)
        Me.lblFB_FrageC9_4.TabIndex = 37
        Me.lblFB_FrageC9_4.Text = "Wenn ja, Höhe der Schäden"
        '
        'txtFB_FrageC9_2
        '
        Me.txtFB_FrageC9_2.Enabled = False
        Me.txtFB_FrageC9_2.Fehlermeldung = Nothing
        Me.txtFB_FrageC9_2.HideValueByDisabling = True
        Me.txtFB_FrageC9_2.IsError = False
        Me.txtFB_FrageC9_2.IsPflichtfeld = False
        Me.txtFB_FrageC9_2.IsReadOnly = False
        Me.txtFB_FrageC9_2.KillValueByDisabling = False
        Me.txtFB_FrageC9_2.Location = New System.Drawing.Point(467, 659)
        Me.txtFB_FrageC9_2.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageC9_2.Name = "txtFB_FrageC9_2"
        Me.txtFB_FrageC9_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_2.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC9_2.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC9_2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_FrageC9_2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_FrageC9_2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC9_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC9_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC9_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC9_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC9_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC9_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC9_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC9_2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC9_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC9_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC9_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC9_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC9_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC9_2.Properties.AutoHeight = False
        Me.txtFB_FrageC9_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC9_2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC9_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC9_2.Properties.MaxLength = 4
        Me.txtFB_FrageC9_2.Size = New System.Drawing.Size(40, 25)
        Me.txtFB_FrageC9_2.TabIndex = 34
        '
        'lblFB_FrageC9_3
        '
        Me.lblFB_FrageC9_3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC9_3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC9_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC9_3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC9_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC9_3.Location = New System.Drawing.Point(37, 696)
        Me.lblFB_FrageC9_3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC9_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC9_3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC9_3.Name = "lblFB_FrageC9_3"
        Me.lblFB_FrageC9_3.Size = New System.Drawing.Size(186, 14)
        Me.lblFB_FrageC9_3.TabIndex = 35
        Me.lblFB_FrageC9_3.Text = "Wenn ja, Anzahl der Schäden"
        '
        'txtFB_FrageC9_1
        '
        Me.txtFB_FrageC9_1.Enabled = False
        Me.txtFB_FrageC9_1.Fehlermeldung = Nothing
        Me.txtFB_FrageC9_1.HideValueByDisabling = True
        Me.txtFB_FrageC9_1.IsError = False
        Me.txtFB_FrageC9_1.IsPflichtfeld = False
        Me.txtFB_FrageC9_1.IsReadOnly = False
        Me.txtFB_FrageC9_1.KillValueByDisabling = False
        Me.txtFB_FrageC9_1.Location = New System.Drawing.Point(467, 627)
        Me.txtFB_FrageC9_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageC9_1.Name = "txtFB_FrageC9_1"
        Me.txtFB_FrageC9_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC9_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC9_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC9_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC9_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC9_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC9_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC9_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC9_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC9_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC9_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC9_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC9_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC9_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC9_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC9_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC9_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC9_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC9_1.Properties.AutoHeight = False
        Me.txtFB_FrageC9_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC9_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC9_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC9_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageC9_1.TabIndex = 33
        '
        'lblFB_FrageC9_2
        '
        Me.lblFB_FrageC9_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC9_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC9_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC9_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC9_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC9_2.Location = New System.Drawing.Point(37, 664)
        Me.lblFB_FrageC9_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC9_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC9_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC9_2.Name = "lblFB_FrageC9_2"
        Me.lblFB_FrageC9_2.Size = New System.Drawing.Size(179, 14)
        Me.lblFB_FrageC9_2.TabIndex = 33
        Me.lblFB_FrageC9_2.Text = "Wenn ja, Jahr des Schadens"
        '
        'optFB_FrageC6
        '
        Me.optFB_FrageC6.Location = New System.Drawing.Point(467, 369)
        Me.optFB_FrageC6.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageC6.Name = "optFB_FrageC6"
        Me.optFB_FrageC6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageC6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC6.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageC6.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageC6.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageC6.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageC6.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageC6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageC6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageC6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC6.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageC6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageC6.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageC6.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageC6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageC6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageC6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageC6.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageC6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageC6.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageC6.TabIndex = 21
        '
        'txtFB_FrageC6_1
        '
        Me.txtFB_FrageC6_1.Enabled = False
        Me.txtFB_FrageC6_1.Fehlermeldung = Nothing
        Me.txtFB_FrageC6_1.HideValueByDisabling = True
        Me.txtFB_FrageC6_1.IsError = False
        Me.txtFB_FrageC6_1.IsPflichtfeld = False
        Me.txtFB_FrageC6_1.IsReadOnly = False
        Me.txtFB_FrageC6_1.KillValueByDisabling = False
        Me.txtFB_FrageC6_1.Location = New System.Drawing.Point(467, 401)
        Me.txtFB_FrageC6_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageC6_1.Name = "txtFB_FrageC6_1"
        Me.txtFB_FrageC6_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC6_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC6_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC6_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC6_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC6_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC6_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC6_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC6_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC6_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC6_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC6_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC6_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC6_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC6_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC6_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC6_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC6_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC6_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC6_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC6_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC6_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC6_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC6_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC6_1.Properties.AutoHeight = False
        Me.txtFB_FrageC6_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC6_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC6_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC6_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageC6_1.TabIndex = 23
        '
        'lblFB_FrageC9_1
        '
        Me.lblFB_FrageC9_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC9_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC9_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC9_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC9_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC9_1.Location = New System.Drawing.Point(37, 632)
        Me.lblFB_FrageC9_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC9_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC9_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC9_1.Name = "lblFB_FrageC9_1"
        Me.lblFB_FrageC9_1.Size = New System.Drawing.Size(285, 14)
        Me.lblFB_FrageC9_1.TabIndex = 32
        Me.lblFB_FrageC9_1.Text = "Wenn ja, Ursache und Ausmaß des Schadens"
        '
        'lblFB_FrageC6
        '
        Me.lblFB_FrageC6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC6.Location = New System.Drawing.Point(12, 373)
        Me.lblFB_FrageC6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC6.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC6.Name = "lblFB_FrageC6"
        Me.lblFB_FrageC6.Size = New System.Drawing.Size(448, 14)
        Me.lblFB_FrageC6.TabIndex = 20
        Me.lblFB_FrageC6.Text = "7. Gibt es Schutzmaßnahmen gegen Rückstau oder Überschwemmung?"
        '
        'lblFB_FrageC6_1
        '
        Me.lblFB_FrageC6_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC6_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC6_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC6_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC6_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC6_1.Location = New System.Drawing.Point(27, 406)
        Me.lblFB_FrageC6_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC6_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC6_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC6_1.Name = "lblFB_FrageC6_1"
        Me.lblFB_FrageC6_1.Size = New System.Drawing.Size(112, 14)
        Me.lblFB_FrageC6_1.TabIndex = 22
        Me.lblFB_FrageC6_1.Text = "Wenn ja, welche?"
        '
        'txtFB_FrageC1_1
        '
        Me.txtFB_FrageC1_1.Enabled = False
        Me.txtFB_FrageC1_1.Fehlermeldung = Nothing
        Me.txtFB_FrageC1_1.HideValueByDisabling = True
        Me.txtFB_FrageC1_1.IsError = False
        Me.txtFB_FrageC1_1.IsPflichtfeld = False
        Me.txtFB_FrageC1_1.IsReadOnly = False
        Me.txtFB_FrageC1_1.KillValueByDisabling = False
        Me.txtFB_FrageC1_1.Location = New System.Drawing.Point(467, 78)
        Me.txtFB_FrageC1_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageC1_1.Name = "txtFB_FrageC1_1"
        Me.txtFB_FrageC1_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC1_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC1_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC1_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC1_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC1_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC1_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC1_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC1_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC1_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC1_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC1_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC1_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC1_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC1_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC1_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC1_1.Properties.AutoHeight = False
        Me.txtFB_FrageC1_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC1_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC1_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC1_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageC1_1.TabIndex = 3
        '
        'lblFB_FrageC1_2
        '
        Me.lblFB_FrageC1_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC1_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC1_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC1_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC1_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC1_2.Location = New System.Drawing.Point(27, 115)
        Me.lblFB_FrageC1_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC1_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC1_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC1_2.Name = "lblFB_FrageC1_2"
        Me.lblFB_FrageC1_2.Size = New System.Drawing.Size(198, 14)
        Me.lblFB_FrageC1_2.TabIndex = 4
        Me.lblFB_FrageC1_2.Text = "Wenn ja, Name des Gewässers"
        '
        'optFB_FrageC1
        '
        Me.optFB_FrageC1.Location = New System.Drawing.Point(467, 37)
        Me.optFB_FrageC1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optFB_FrageC1.Name = "optFB_FrageC1"
        Me.optFB_FrageC1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageC1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC1.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageC1.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageC1.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageC1.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageC1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageC1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageC1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageC1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC1.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageC1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageC1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageC1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageC1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageC1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageC1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageC1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageC1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageC1.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageC1.TabIndex = 1
        '
        'txtFB_FrageC1_3
        '
        Me.txtFB_FrageC1_3.Fehlermeldung = Nothing
        Me.txtFB_FrageC1_3.HideValueByDisabling = True
        Me.txtFB_FrageC1_3.IsError = False
        Me.txtFB_FrageC1_3.IsPflichtfeld = False
        Me.txtFB_FrageC1_3.IsReadOnly = False
        Me.txtFB_FrageC1_3.KillValueByDisabling = False
        Me.txtFB_FrageC1_3.Location = New System.Drawing.Point(467, 142)
        Me.txtFB_FrageC1_3.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtFB_FrageC1_3.Name = "txtFB_FrageC1_3"
        Me.txtFB_FrageC1_3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_3.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC1_3.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC1_3.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_FrageC1_3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_FrageC1_3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC1_3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC1_3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC1_3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC1_3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC1_3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC1_3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_3.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC1_3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC1_3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC1_3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC1_3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC1_3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC1_3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC1_3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC1_3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC1_3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC1_3.Properties.AutoHeight = False
        Me.txtFB_FrageC1_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC1_3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC1_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC1_3.Properties.MaxLength = 5
        Me.txtFB_FrageC1_3.Size = New System.Drawing.Size(65, 25)
        Me.txtFB_FrageC1_3.TabIndex = 7
        '
        'unitFB_FrageC1_3
        '
        Me.unitFB_FrageC1_3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_FrageC1_3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_FrageC1_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_FrageC1_3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFB_FrageC1_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitFB_FrageC1_3.Location = New System.Drawing.Point(536, 146)
        Me.unitFB_FrageC1_3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_FrageC1_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_FrageC1_3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.unitFB_FrageC1_3.Name = "unitFB_FrageC1_3"
        Me.unitFB_FrageC1_3.Size = New System.Drawing.Size(11, 14)
        Me.unitFB_FrageC1_3.TabIndex = 8
        Me.unitFB_FrageC1_3.Text = "m"
        '
        'lblFB_FrageC1_3
        '
        Me.lblFB_FrageC1_3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC1_3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC1_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC1_3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC1_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC1_3.Location = New System.Drawing.Point(12, 146)
        Me.lblFB_FrageC1_3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC1_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC1_3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC1_3.Name = "lblFB_FrageC1_3"
        Me.lblFB_FrageC1_3.Size = New System.Drawing.Size(211, 14)
        Me.lblFB_FrageC1_3.TabIndex = 6
        Me.lblFB_FrageC1_3.Text = "2. Entfernung von dem Gewässer"
        '
        'optFB_FrageC3
        '
        Me.optFB_FrageC3.Location = New System.Drawing.Point(467, 219)
        Me.optFB_FrageC3.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageC3.Name = "optFB_FrageC3"
        Me.optFB_FrageC3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageC3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC3.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageC3.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageC3.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageC3.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageC3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageC3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageC3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageC3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC3.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageC3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageC3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageC3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageC3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageC3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageC3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageC3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageC3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageC3.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageC3.TabIndex = 12
        '
        'txtFB_FrageC5
        '
        Me.txtFB_FrageC5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFB_FrageC5.Fehlermeldung = Nothing
        Me.txtFB_FrageC5.HideValueByDisabling = True
        Me.txtFB_FrageC5.IsError = False
        Me.txtFB_FrageC5.IsPflichtfeld = False
        Me.txtFB_FrageC5.IsReadOnly = False
        Me.txtFB_FrageC5.KillValueByDisabling = False
        Me.txtFB_FrageC5.Location = New System.Drawing.Point(467, 337)
        Me.txtFB_FrageC5.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtFB_FrageC5.Name = "txtFB_FrageC5"
        Me.txtFB_FrageC5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC5.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC5.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC5.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_FrageC5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_FrageC5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC5.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC5.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC5.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC5.Properties.AutoHeight = False
        Me.txtFB_FrageC5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC5.Properties.MaxLength = 2
        Me.txtFB_FrageC5.Size = New System.Drawing.Size(65, 25)
        Me.txtFB_FrageC5.TabIndex = 19
        '
        'optFB_FrageC2
        '
        Me.optFB_FrageC2.Enabled = False
        Me.optFB_FrageC2.Location = New System.Drawing.Point(467, 174)
        Me.optFB_FrageC2.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageC2.Name = "optFB_FrageC2"
        Me.optFB_FrageC2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageC2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC2.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageC2.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageC2.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageC2.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageC2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageC2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageC2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageC2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC2.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageC2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageC2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageC2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageC2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageC2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageC2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageC2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageC2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageC2.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageC2.TabIndex = 10
        '
        'lblFB_FrageC5
        '
        Me.lblFB_FrageC5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC5.Location = New System.Drawing.Point(12, 342)
        Me.lblFB_FrageC5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC5.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC5.Name = "lblFB_FrageC5"
        Me.lblFB_FrageC5.Size = New System.Drawing.Size(249, 14)
        Me.lblFB_FrageC5.TabIndex = 18
        Me.lblFB_FrageC5.Text = "6. Anzahl der unterirdischen Geschosse"
        '
        'optFB_FrageC7
        '
        Me.optFB_FrageC7.Location = New System.Drawing.Point(467, 433)
        Me.optFB_FrageC7.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageC7.Name = "optFB_FrageC7"
        Me.optFB_FrageC7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageC7.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC7.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageC7.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageC7.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageC7.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageC7.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageC7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageC7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageC7.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC7.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC7.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC7.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageC7.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageC7.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageC7.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC7.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC7.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC7.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageC7.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageC7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageC7.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageC7.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageC7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageC7.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageC7.TabIndex = 25
        '
        'lblFB_FrageC3
        '
        Me.lblFB_FrageC3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC3.Location = New System.Drawing.Point(12, 223)
        Me.lblFB_FrageC3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC3.Name = "lblFB_FrageC3"
        Me.lblFB_FrageC3.Size = New System.Drawing.Size(446, 32)
        Me.lblFB_FrageC3.TabIndex = 11
        Me.lblFB_FrageC3.Text = "4. Liegt das Grundstück oder seine Umgebung in einem durch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Überschwemmung und Rück" & _
            "stau gefährdeten Gebiet?"
        '
        'txtFB_FrageC4_1
        '
        Me.txtFB_FrageC4_1.Enabled = False
        Me.txtFB_FrageC4_1.Fehlermeldung = Nothing
        Me.txtFB_FrageC4_1.HideValueByDisabling = True
        Me.txtFB_FrageC4_1.IsError = False
        Me.txtFB_FrageC4_1.IsPflichtfeld = False
        Me.txtFB_FrageC4_1.IsReadOnly = False
        Me.txtFB_FrageC4_1.KillValueByDisabling = False
        Me.txtFB_FrageC4_1.Location = New System.Drawing.Point(467, 305)
        Me.txtFB_FrageC4_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageC4_1.Name = "txtFB_FrageC4_1"
        Me.txtFB_FrageC4_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC4_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC4_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageC4_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageC4_1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_FrageC4_1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_FrageC4_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC4_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC4_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC4_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageC4_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageC4_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageC4_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageC4_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC4_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC4_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC4_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageC4_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageC4_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageC4_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageC4_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageC4_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageC4_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageC4_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageC4_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageC4_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageC4_1.Properties.AutoHeight = False
        Me.txtFB_FrageC4_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageC4_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageC4_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageC4_1.Properties.MaxLength = 5
        Me.txtFB_FrageC4_1.Size = New System.Drawing.Size(65, 25)
        Me.txtFB_FrageC4_1.TabIndex = 16
        '
        'lblFB_FrageC7
        '
        Me.lblFB_FrageC7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC7.Location = New System.Drawing.Point(12, 437)
        Me.lblFB_FrageC7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC7.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC7.Name = "lblFB_FrageC7"
        Me.lblFB_FrageC7.Size = New System.Drawing.Size(446, 44)
        Me.lblFB_FrageC7.TabIndex = 24
        Me.lblFB_FrageC7.Text = "8. Liegt das Grundstück oder seine Umgebung in einem durch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Erdbeben, Erdfall oder Erdrutsch," & _
            " Schneedruck, Lawinen oder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Vulkanausbruch gefährdeten Gebiet?"
        '
        'optFB_FrageC4
        '
        Me.optFB_FrageC4.Location = New System.Drawing.Point(467, 264)
        Me.optFB_FrageC4.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageC4.Name = "optFB_FrageC4"
        Me.optFB_FrageC4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageC4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC4.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageC4.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageC4.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageC4.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageC4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageC4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageC4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageC4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC4.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageC4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageC4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageC4.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageC4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageC4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageC4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageC4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageC4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageC4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageC4.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageC4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageC4.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageC4.TabIndex = 14
        '
        'unitFB_FrageC4_1
        '
        Me.unitFB_FrageC4_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_FrageC4_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_FrageC4_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_FrageC4_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFB_FrageC4_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitFB_FrageC4_1.Location = New System.Drawing.Point(536, 310)
        Me.unitFB_FrageC4_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_FrageC4_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_FrageC4_1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.unitFB_FrageC4_1.Name = "unitFB_FrageC4_1"
        Me.unitFB_FrageC4_1.Size = New System.Drawing.Size(11, 14)
        Me.unitFB_FrageC4_1.TabIndex = 17
        Me.unitFB_FrageC4_1.Text = "m"
        '
        'lblFB_FrageC4_1
        '
        Me.lblFB_FrageC4_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC4_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC4_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC4_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC4_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC4_1.Location = New System.Drawing.Point(27, 310)
        Me.lblFB_FrageC4_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC4_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC4_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC4_1.Name = "lblFB_FrageC4_1"
        Me.lblFB_FrageC4_1.Size = New System.Drawing.Size(121, 14)
        Me.lblFB_FrageC4_1.TabIndex = 15
        Me.lblFB_FrageC4_1.Text = "Wenn ja, wie weit?"
        '
        'lblFB_FrageC4
        '
        Me.lblFB_FrageC4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC4.Location = New System.Drawing.Point(12, 268)
        Me.lblFB_FrageC4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC4.Name = "lblFB_FrageC4"
        Me.lblFB_FrageC4.Size = New System.Drawing.Size(446, 32)
        Me.lblFB_FrageC4.TabIndex = 13
        Me.lblFB_FrageC4.Text = "5. Liegt das EG-Niveau (Kelleroberkante) weniger als 3 m über dem" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    mittleren Wasserspieg" & _
            "el?"
        '
        'lblFB_FrageC2
        '
        Me.lblFB_FrageC2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC2.Location = New System.Drawing.Point(12, 178)
        Me.lblFB_FrageC2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC2.Name = "lblFB_FrageC2"
        Me.lblFB_FrageC2.Size = New System.Drawing.Size(446, 32)
        Me.lblFB_FrageC2.TabIndex = 9
        Me.lblFB_FrageC2.Text = "3. Befindet sich der Versicherungsort in einem vom" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Wasserwirtschaftsamt ausgewiesenen Übersc" & _
            "hwemmungsgebiet?"
        '
        'lblFB_FrageC1
        '
        Me.lblFB_FrageC1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageC1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageC1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageC1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageC1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageC1.Location = New System.Drawing.Point(12, 41)
        Me.lblFB_FrageC1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageC1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageC1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageC1.Name = "lblFB_FrageC1"
        Me.lblFB_FrageC1.Size = New System.Drawing.Size(446, 34)
        Me.lblFB_FrageC1.TabIndex = 0
        Me.lblFB_FrageC1.Text = "1. Liegt der Versicherungsort weniger als 1 km von einem Gewässer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    entfernt?"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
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
        Me.objToolTipController.AppearanceTitle.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.objToolTipController.Rounded = True
        Me.objToolTipController.ShowBeak = True
        '
        'panelFragebogenElem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpFragebogenC_Elementar)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "panelFragebogenElem"
        Me.Size = New System.Drawing.Size(944, 827)
        CType(Me.grpFragebogenC_Elementar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFragebogenC_Elementar.ResumeLayout(False)
        Me.grpFragebogenC_Elementar.PerformLayout()
        CType(Me.txtFB_FrageC1_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_FrageC8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC8_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC10_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_FrageC9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_FrageC10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC9_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC9_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC9_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC9_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_FrageC6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC6_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC1_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_FrageC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC1_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_FrageC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_FrageC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_FrageC7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_FrageC4_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_FrageC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

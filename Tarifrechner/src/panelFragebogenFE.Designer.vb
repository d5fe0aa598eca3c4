Partial Class panelFragebogenFE
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grpFragebogenA_Feuer = New genGroupBox()
        Me.GenLabel2 = New genLabel()
        Me.GenLabel1 = New genLabel()
        Me.sufVertragsbeginn = New genLabel()
        Me.txtFB_Frage19_3 = New genTextEdit()
        Me.txtFB_Frage18_2 = New genTextEdit()
        Me.unitFB_Frage19_3 = New genLabel()
        Me.lblFB_Frage19_3 = New genLabel()
        Me.txtFB_Frage19_2 = New genTextEdit()
        Me.lblFB_Frage19_2 = New genLabel()
        Me.lblFB_Frage17b_1I = New genLabel()
        Me.unitFB_Frage19 = New genLabel()
        Me.lblFB_Frage18_2 = New genLabel()
        Me.lblFB_Frage17b_1Gesamt = New genLabel()
        Me.lblFB_Frage17b_1IV = New genLabel()
        Me.lblFB_Frage17b_1III = New genLabel()
        Me.lblFB_Frage17b_1II = New genLabel()
        Me.txtFB_Frage17b_Gesamt = New genTextEdit()
        Me.txtFB_Frage17b_IV = New genTextEdit()
        Me.txtFB_Frage17b_III = New genTextEdit()
        Me.txtFB_Frage17b_II = New genTextEdit()
        Me.txtFB_Frage6_4_1 = New DevExpress.XtraEditors.DateEdit()
        Me.lblFB_Frage17b_1 = New genLabel()
        Me.lblFB_Frage17b_2 = New genLabel()
        Me.txtFB_Frage17b_I = New genTextEdit()
        Me.lblFB_Frage17b = New genLabel()
        Me.LabelControl1 = New genLabel()
        Me.txtFB_Frage19 = New genTextEdit()
        Me.optFB_Frage6_4 = New genOptionBox()
        Me.optFB_Frage9 = New genOptionBox()
        Me.lblFB_Frage19 = New genLabel()
        Me.optFB_Frage11_2 = New genOptionBox()
        Me.optFB_Frage11_1 = New genOptionBox()
        Me.unitFB_Frage18 = New genLabel()
        Me.txtFB_Frage18 = New genTextEdit()
        Me.lblFB_Frage18 = New genLabel()
        Me.txtFB_Frage6_2 = New genTextEdit()
        Me.lblFB_Frage20 = New genLabel()
        Me.txtFB_Frage20 = New DevExpress.XtraEditors.MemoEdit()
        Me.lblFB_Frage6_4 = New genLabel()
        Me.lblFB_Frage6_3 = New genLabel()
        Me.optFB_Frage8 = New genOptionBox()
        Me.txtFB_Frage8_1 = New genTextEdit()
        Me.txtFB_Frage10 = New genTextEdit()
        Me.lblFB_Frage11_2 = New genLabel()
        Me.optFB_Frage12 = New genOptionBox()
        Me.lblFB_Frage8_1 = New genLabel()
        Me.lblFB_Frage12 = New genLabel()
        Me.optFB_Frage13 = New genOptionBox()
        Me.optFB_Frage17 = New genOptionBox()
        Me.txtFB_Frage16_1 = New genTextEdit()
        Me.txtFB_Frage17_1 = New genTextEdit()
        Me.txtFB_Frage17_2 = New genTextEdit()
        Me.lblFB_Frage17_1 = New genLabel()
        Me.unitFB_Frage17_2 = New genLabel()
        Me.lblFB_Frage17_2 = New genLabel()
        Me.lblFB_Frage17 = New genLabel()
        Me.optFB_Frage16 = New genOptionBox()
        Me.lblFB_Frage16 = New genLabel()
        Me.lblFB_Frage16_1 = New genLabel()
        Me.optFB_Frage15 = New genOptionBox()
        Me.lblFB_Frage15 = New genLabel()
        Me.optFB_Frage14 = New genOptionBox()
        Me.lblFB_Frage14 = New genLabel()
        Me.txtFB_Frage12_1 = New genTextEdit()
        Me.lblFB_Frage13 = New genLabel()
        Me.txtFB_Frage11_3 = New DevExpress.XtraEditors.DateEdit()
        Me.lblFB_Frage12_1 = New genLabel()
        Me.lblFB_Frage11_4 = New genLabel()
        Me.optFB_Frage11_4 = New genOptionBox()
        Me.lblFB_Frage11_3 = New genLabel()
        Me.lblFB_Frage11_1 = New genLabel()
        Me.lblFB_Frage10 = New genLabel()
        Me.lblFB_Frage11 = New genLabel()
        Me.optFB_Frage11 = New genOptionBox()
        Me.lblFB_Frage9 = New genLabel()
        Me.unitFB_Frage10 = New genLabel()
        Me.txtFB_Frage6_5_1 = New genTextEdit()
        Me.lblFB_Frage8 = New genLabel()
        Me.lblFB_Frage6_5 = New genLabel()
        Me.lblFB_Frage6_5_1 = New genLabel()
        Me.lblFB_Frage6_2 = New genLabel()
        Me.txtFB_Frage6_3 = New DevExpress.XtraEditors.DateEdit()
        Me.optFB_Frage6_5 = New genOptionBox()
        Me.lblFB_Frage6 = New genLabel()
        Me.lblFB_Frage6_1 = New genLabel()
        Me.optFB_Frage6_1 = New genOptionBox()
        Me.lblFB_Frage5_1 = New genLabel()
        Me.optFB_Frage6 = New genOptionBox()
        Me.lblFB_Frage3 = New genLabel()
        Me.optFB_Frage5_1 = New genOptionBox()
        Me.txtFB_Frage3 = New DevExpress.XtraEditors.MemoEdit()
        Me.lblFB_Frage5 = New genLabel()
        Me.lblFB_Frage4 = New genLabel()
        Me.optFB_Frage5 = New genOptionBox()
        Me.txtFB_Frage4 = New genComboBox()
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFragebogenA_Feuer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFragebogenA_Feuer.SuspendLayout()
        CType(Me.txtFB_Frage19_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage18_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage19_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage17b_Gesamt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage17b_IV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage17b_III.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage17b_II.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage6_4_1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage6_4_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage17b_I.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage6_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage11_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage11_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage6_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage8_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage16_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage17_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage17_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage12_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage11_3.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage11_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage11_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage6_5_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage6_3.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage6_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage6_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage6_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage5_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Frage5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Frage4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'grpFragebogenA_Feuer
        '
        Me.grpFragebogenA_Feuer.AktivesPanel = False
        Me.grpFragebogenA_Feuer.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpFragebogenA_Feuer.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpFragebogenA_Feuer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFragebogenA_Feuer.Appearance.Options.UseBackColor = True
        Me.grpFragebogenA_Feuer.Appearance.Options.UseBorderColor = True
        Me.grpFragebogenA_Feuer.Appearance.Options.UseFont = True
        Me.grpFragebogenA_Feuer.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFragebogenA_Feuer.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpFragebogenA_Feuer.AppearanceCaption.Options.UseFont = True
        Me.grpFragebogenA_Feuer.AppearanceCaption.Options.UseForeColor = True
        Me.grpFragebogenA_Feuer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpFragebogenA_Feuer.Controls.Add(Me.GenLabel2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.GenLabel1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.sufVertragsbeginn)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage19_3)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage18_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.unitFB_Frage19_3)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage19_3)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage19_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage19_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17b_1I)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.unitFB_Frage19)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage18_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17b_1Gesamt)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17b_1IV)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17b_1III)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17b_1II)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage17b_Gesamt)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage17b_IV)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage17b_III)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage17b_II)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage6_4_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17b_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17b_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage17b_I)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17b)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.LabelControl1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage19)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage6_4)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage9)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage19)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage11_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage11_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.unitFB_Frage18)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage18)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage18)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage6_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage20)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage20)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage6_4)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage6_3)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage8)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage8_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage10)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage11_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage12)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage8_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage12)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage13)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage17)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage16_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage17_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage17_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.unitFB_Frage17_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage17)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage16)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage16)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage16_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage15)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage15)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage14)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage14)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage12_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage13)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage11_3)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage12_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage11_4)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage11_4)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage11_3)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage11_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage10)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage11)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage11)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage9)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.unitFB_Frage10)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage6_5_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage8)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage6_5)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage6_5_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage6_2)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage6_3)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage6_5)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage6)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage6_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage6_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage5_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage6)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage3)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage5_1)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage3)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage5)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.lblFB_Frage4)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.optFB_Frage5)
        Me.grpFragebogenA_Feuer.Controls.Add(Me.txtFB_Frage4)
        Me.grpFragebogenA_Feuer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpFragebogenA_Feuer.Label = "Fragen zur Feuer-/BU-Versicherung"
        Me.grpFragebogenA_Feuer.Location = New System.Drawing.Point(0, 0)
        Me.grpFragebogenA_Feuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpFragebogenA_Feuer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpFragebogenA_Feuer.Margin = New System.Windows.Forms.Padding(4)
        Me.grpFragebogenA_Feuer.Name = "grpFragebogenA_Feuer"
        Me.grpFragebogenA_Feuer.Padding = New System.Windows.Forms.Padding(5)
        Me.grpFragebogenA_Feuer.Size = New System.Drawing.Size(944, 1589)
        Me.grpFragebogenA_Feuer.TabIndex = 0
        Me.grpFragebogenA_Feuer.UseDisabledStatePainter = False
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel2.Location = New System.Drawing.Point(575, 837)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(72, 16)
        Me.GenLabel2.TabIndex = 109
        Me.GenLabel2.Text = "(TT.MM.JJJJ)"
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel1.Location = New System.Drawing.Point(575, 452)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(72, 16)
        Me.GenLabel1.TabIndex = 108
        Me.GenLabel1.Text = "(TT.MM.JJJJ)"
        '
        'sufVertragsbeginn
        '
        Me.sufVertragsbeginn.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVertragsbeginn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVertragsbeginn.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVertragsbeginn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufVertragsbeginn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufVertragsbeginn.Location = New System.Drawing.Point(575, 387)
        Me.sufVertragsbeginn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVertragsbeginn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVertragsbeginn.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.sufVertragsbeginn.Name = "sufVertragsbeginn"
        Me.sufVertragsbeginn.Size = New System.Drawing.Size(72, 16)
        Me.sufVertragsbeginn.TabIndex = 107
        Me.sufVertragsbeginn.Text = "(TT.MM.JJJJ)"
        '
        'txtFB_Frage19_3
        '
        Me.txtFB_Frage19_3.Fehlermeldung = Nothing
        Me.txtFB_Frage19_3.HideValueByDisabling = True
        Me.txtFB_Frage19_3.IsError = False
        Me.txtFB_Frage19_3.IsPflichtfeld = False
        Me.txtFB_Frage19_3.IsReadOnly = False
        Me.txtFB_Frage19_3.KillValueByDisabling = False
        Me.txtFB_Frage19_3.Location = New System.Drawing.Point(813, 1417)
        Me.txtFB_Frage19_3.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.txtFB_Frage19_3.Name = "txtFB_Frage19_3"
        Me.txtFB_Frage19_3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19_3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19_3.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage19_3.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage19_3.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Frage19_3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Frage19_3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage19_3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19_3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19_3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage19_3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage19_3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage19_3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage19_3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage19_3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19_3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19_3.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage19_3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage19_3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage19_3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19_3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19_3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage19_3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage19_3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage19_3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage19_3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage19_3.Properties.AutoHeight = False
        Me.txtFB_Frage19_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage19_3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage19_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage19_3.Size = New System.Drawing.Size(53, 25)
        Me.txtFB_Frage19_3.TabIndex = 102
        '
        'txtFB_Frage18_2
        '
        Me.txtFB_Frage18_2.Fehlermeldung = Nothing
        Me.txtFB_Frage18_2.HideValueByDisabling = True
        Me.txtFB_Frage18_2.IsError = False
        Me.txtFB_Frage18_2.IsPflichtfeld = False
        Me.txtFB_Frage18_2.IsReadOnly = False
        Me.txtFB_Frage18_2.KillValueByDisabling = False
        Me.txtFB_Frage18_2.Location = New System.Drawing.Point(627, 1378)
        Me.txtFB_Frage18_2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage18_2.Name = "txtFB_Frage18_2"
        Me.txtFB_Frage18_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage18_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage18_2.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage18_2.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage18_2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage18_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage18_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage18_2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage18_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage18_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage18_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage18_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage18_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage18_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage18_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage18_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage18_2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage18_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage18_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage18_2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage18_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage18_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage18_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage18_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage18_2.Properties.AutoHeight = False
        Me.txtFB_Frage18_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage18_2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage18_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage18_2.Size = New System.Drawing.Size(27, 25)
        Me.txtFB_Frage18_2.TabIndex = 95
        '
        'unitFB_Frage19_3
        '
        Me.unitFB_Frage19_3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Frage19_3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Frage19_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Frage19_3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitFB_Frage19_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitFB_Frage19_3.Location = New System.Drawing.Point(870, 1422)
        Me.unitFB_Frage19_3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Frage19_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Frage19_3.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitFB_Frage19_3.Name = "unitFB_Frage19_3"
        Me.unitFB_Frage19_3.Size = New System.Drawing.Size(13, 14)
        Me.unitFB_Frage19_3.TabIndex = 103
        Me.unitFB_Frage19_3.Text = "%"
        '
        'lblFB_Frage19_3
        '
        Me.lblFB_Frage19_3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage19_3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage19_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage19_3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage19_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage19_3.Location = New System.Drawing.Point(707, 1422)
        Me.lblFB_Frage19_3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage19_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage19_3.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage19_3.Name = "lblFB_Frage19_3"
        Me.lblFB_Frage19_3.Size = New System.Drawing.Size(80, 14)
        Me.lblFB_Frage19_3.TabIndex = 101
        Me.lblFB_Frage19_3.Text = "Nachhaftung"
        '
        'txtFB_Frage19_2
        '
        Me.txtFB_Frage19_2.Fehlermeldung = Nothing
        Me.txtFB_Frage19_2.HideValueByDisabling = True
        Me.txtFB_Frage19_2.IsError = False
        Me.txtFB_Frage19_2.IsPflichtfeld = False
        Me.txtFB_Frage19_2.IsReadOnly = False
        Me.txtFB_Frage19_2.KillValueByDisabling = False
        Me.txtFB_Frage19_2.Location = New System.Drawing.Point(627, 1417)
        Me.txtFB_Frage19_2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage19_2.Name = "txtFB_Frage19_2"
        Me.txtFB_Frage19_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19_2.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage19_2.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage19_2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage19_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19_2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage19_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage19_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage19_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage19_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage19_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage19_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage19_2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage19_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19_2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage19_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage19_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage19_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage19_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage19_2.Properties.AutoHeight = False
        Me.txtFB_Frage19_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage19_2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage19_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage19_2.Size = New System.Drawing.Size(27, 25)
        Me.txtFB_Frage19_2.TabIndex = 100
        Me.txtFB_Frage19_2.Visible = False
        '
        'lblFB_Frage19_2
        '
        Me.lblFB_Frage19_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage19_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage19_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage19_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage19_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage19_2.Location = New System.Drawing.Point(566, 1422)
        Me.lblFB_Frage19_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage19_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage19_2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage19_2.Name = "lblFB_Frage19_2"
        Me.lblFB_Frage19_2.Size = New System.Drawing.Size(53, 14)
        Me.lblFB_Frage19_2.TabIndex = 99
        Me.lblFB_Frage19_2.Text = "Komplex"
        Me.lblFB_Frage19_2.Visible = False
        '
        'lblFB_Frage17b_1I
        '
        Me.lblFB_Frage17b_1I.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17b_1I.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage17b_1I.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17b_1I.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage17b_1I.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage17b_1I.Location = New System.Drawing.Point(467, 1319)
        Me.lblFB_Frage17b_1I.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17b_1I.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17b_1I.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage17b_1I.Name = "lblFB_Frage17b_1I"
        Me.lblFB_Frage17b_1I.Size = New System.Drawing.Size(5, 14)
        Me.lblFB_Frage17b_1I.TabIndex = 81
        Me.lblFB_Frage17b_1I.Text = "I"
        '
        'unitFB_Frage19
        '
        Me.unitFB_Frage19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Frage19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Frage19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Frage19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitFB_Frage19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitFB_Frage19.Location = New System.Drawing.Point(523, 1422)
        Me.unitFB_Frage19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Frage19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Frage19.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitFB_Frage19.Name = "unitFB_Frage19"
        Me.unitFB_Frage19.Size = New System.Drawing.Size(13, 14)
        Me.unitFB_Frage19.TabIndex = 98
        Me.unitFB_Frage19.Text = "%"
        '
        'lblFB_Frage18_2
        '
        Me.lblFB_Frage18_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage18_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage18_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage18_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage18_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage18_2.Location = New System.Drawing.Point(566, 1383)
        Me.lblFB_Frage18_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage18_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage18_2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage18_2.Name = "lblFB_Frage18_2"
        Me.lblFB_Frage18_2.Size = New System.Drawing.Size(53, 14)
        Me.lblFB_Frage18_2.TabIndex = 94
        Me.lblFB_Frage18_2.Text = "Komplex"
        '
        'lblFB_Frage17b_1Gesamt
        '
        Me.lblFB_Frage17b_1Gesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17b_1Gesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage17b_1Gesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17b_1Gesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage17b_1Gesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage17b_1Gesamt.Location = New System.Drawing.Point(813, 1319)
        Me.lblFB_Frage17b_1Gesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17b_1Gesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17b_1Gesamt.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage17b_1Gesamt.Name = "lblFB_Frage17b_1Gesamt"
        Me.lblFB_Frage17b_1Gesamt.Size = New System.Drawing.Size(48, 14)
        Me.lblFB_Frage17b_1Gesamt.TabIndex = 89
        Me.lblFB_Frage17b_1Gesamt.Text = "Gesamt"
        '
        'lblFB_Frage17b_1IV
        '
        Me.lblFB_Frage17b_1IV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17b_1IV.Appearance.ForeColor = System.Drawing.Color.Black
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class

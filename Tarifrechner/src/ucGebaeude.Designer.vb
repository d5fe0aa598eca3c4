Partial Class ucGebaeude
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpGeb05Einschluesse = New Tarifrechner.genGroupBox()
        Me.GenLabelEUR20 = New Tarifrechner.genLabelEUR()
        Me.GenNumericEdit3 = New Tarifrechner.genNumericEdit()
        Me.GenLabel11 = New Tarifrechner.genLabel()
        Me.GenLabelEUR19 = New Tarifrechner.genLabelEUR()
        Me.GenNumericEdit2 = New Tarifrechner.genNumericEdit()
        Me.GenLabel16 = New Tarifrechner.genLabel()
        Me.GenNumericEdit1 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR18 = New Tarifrechner.genLabelEUR()
        Me.GenCheckEdit6 = New Tarifrechner.genCheckEdit()
        Me.GenCheckEdit5 = New Tarifrechner.genCheckEdit()
        Me.GenLabel15 = New Tarifrechner.genLabel()
        Me.GenNumericEdit6 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR23 = New Tarifrechner.genLabelEUR()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.grpGeb04Gefahren = New Tarifrechner.genGroupBox()
        Me.chkGefahr06 = New Tarifrechner.genCheckEdit()
        Me.GenNumericEdit17 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR17 = New Tarifrechner.genLabelEUR()
        Me.chkGefahr05 = New Tarifrechner.genCheckEdit()
        Me.GenNumericEdit16 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR15 = New Tarifrechner.genLabelEUR()
        Me.chkGefahr04 = New Tarifrechner.genCheckEdit()
        Me.chkGefahr03 = New Tarifrechner.genCheckEdit()
        Me.chkGefahr02 = New Tarifrechner.genCheckEdit()
        Me.chkGefahr01 = New Tarifrechner.genCheckEdit()
        Me.GenNumericEdit14 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR14 = New Tarifrechner.genLabelEUR()
        Me.GenNumericEdit13 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR12 = New Tarifrechner.genLabelEUR()
        Me.GenLabel4 = New Tarifrechner.genLabel()
        Me.GenLabel10 = New Tarifrechner.genLabel()
        Me.GenLabel14 = New Tarifrechner.genLabel()
        Me.GenNumericEdit8 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR8 = New Tarifrechner.genLabelEUR()
        Me.GenNumericEdit10 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR9 = New Tarifrechner.genLabelEUR()
        Me.GenNumericEdit11 = New Tarifrechner.genNumericEdit()
        Me.GenNumericEdit15 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR16 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR11 = New Tarifrechner.genLabelEUR()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.grpGeb03SB = New Tarifrechner.genGroupBox()
        Me.cmbSelbstbehaltST = New Tarifrechner.genComboBox()
        Me.GenLabel13 = New Tarifrechner.genLabel()
        Me.GenLabel12 = New Tarifrechner.genLabel()
        Me.cmbSelbstbehaltLW = New Tarifrechner.genComboBox()
        Me.perSBRabattST = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR10 = New Tarifrechner.genLabelEUR()
        Me.perSBRabattLW = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR13 = New Tarifrechner.genLabelEUR()
        Me.GenLabel8 = New Tarifrechner.genLabel()
        Me.GenLabel9 = New Tarifrechner.genLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.grpGeb02BS = New Tarifrechner.genGroupBox()
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR()
        Me.bsManuellST = New Tarifrechner.genNumericEdit()
        Me.perAbweichungST = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR6 = New Tarifrechner.genLabelEUR()
        Me.bsST = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR7 = New Tarifrechner.genLabelEUR()
        Me.chkST = New Tarifrechner.genCheckEdit()
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR()
        Me.bsManuellLW = New Tarifrechner.genNumericEdit()
        Me.perAbweichungLW = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR()
        Me.bsLW = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR()
        Me.chkLW = New Tarifrechner.genCheckEdit()
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR()
        Me.bsManuellFE = New Tarifrechner.genNumericEdit()
        Me.perAbweichungFE = New Tarifrechner.genNumericEdit()
        Me.sufBSWagnisAlternativ = New Tarifrechner.genLabelEUR()
        Me.bsFE = New Tarifrechner.genNumericEdit()
        Me.suffixSondernachlass = New Tarifrechner.genLabelEUR()
        Me.chkFE = New Tarifrechner.genCheckEdit()
        Me.GenLabel3 = New Tarifrechner.genLabel()
        Me.GenLabel5 = New Tarifrechner.genLabel()
        Me.GenLabel6 = New Tarifrechner.genLabel()
        Me.GenLabel7 = New Tarifrechner.genLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.grpGeb01VSU = New Tarifrechner.genGroupBox()
        Me.dtmFertigstellung = New DevExpress.XtraEditors.DateEdit()
        Me.lblHandelsregistereintrag = New Tarifrechner.genLabel()
        Me.suffixGeburtsdatum = New Tarifrechner.genLabel()
        Me.optAnschlussdeckung = New DevExpress.XtraEditors.RadioGroup()
        Me.GenLabel2 = New Tarifrechner.genLabel()
        Me.optRohbau = New DevExpress.XtraEditors.RadioGroup()
        Me.lblVorversicherung = New Tarifrechner.genLabel()
        Me.cmbVSU = New Tarifrechner.genComboBox()
        Me.suffixUHVWasserBeitrag02 = New Tarifrechner.genLabelEUR()
        Me.curVSU = New Tarifrechner.genNumericEdit()
        Me.lblUHVWasserBeitrag02 = New Tarifrechner.genLabel()
        Me.infoUSV04Umweltschadensversicherung = New System.Windows.Forms.PictureBox()
        Me.GenLabel1 = New Tarifrechner.genLabel()
        CType(Me.grpGeb05Einschluesse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGeb05Einschluesse.SuspendLayout()
        CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenCheckEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenCheckEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGeb04Gefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGeb04Gefahren.SuspendLayout()
        CType(Me.chkGefahr06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGefahr05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGefahr04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGefahr03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGefahr02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGefahr01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGeb03SB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGeb03SB.SuspendLayout()
        CType(Me.cmbSelbstbehaltST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSelbstbehaltLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSBRabattST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSBRabattLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGeb02BS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGeb02BS.SuspendLayout()
        CType(Me.bsManuellST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perAbweichungST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsManuellLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perAbweichungLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsManuellFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perAbweichungFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGeb01VSU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGeb01VSU.SuspendLayout()
        CType(Me.dtmFertigstellung.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmFertigstellung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optAnschlussdeckung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optRohbau.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUSV04Umweltschadensversicherung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpGeb05Einschluesse
        '
        Me.grpGeb05Einschluesse.AktivesPanel = True
        Me.grpGeb05Einschluesse.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpGeb05Einschluesse.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpGeb05Einschluesse.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGeb05Einschluesse.Appearance.Options.UseBackColor = True
        Me.grpGeb05Einschluesse.Appearance.Options.UseBorderColor = True
        Me.grpGeb05Einschluesse.Appearance.Options.UseFont = True
        Me.grpGeb05Einschluesse.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGeb05Einschluesse.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpGeb05Einschluesse.AppearanceCaption.Options.UseFont = True
        Me.grpGeb05Einschluesse.AppearanceCaption.Options.UseForeColor = True
        Me.grpGeb05Einschluesse.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenLabelEUR20)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenNumericEdit3)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenLabel11)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenLabelEUR19)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenNumericEdit2)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenLabel16)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenNumericEdit1)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenLabelEUR18)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenCheckEdit6)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenCheckEdit5)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenLabel15)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenNumericEdit6)
        Me.grpGeb05Einschluesse.Controls.Add(Me.GenLabelEUR23)
        Me.grpGeb05Einschluesse.Controls.Add(Me.PictureBox4)
        Me.grpGeb05Einschluesse.FireScrollEventOnMouseWheel = True
        Me.grpGeb05Einschluesse.Label = "Besondere Einschlüsse (gemäß Ziffer 4.4)"
        Me.grpGeb05Einschluesse.Location = New System.Drawing.Point(0, 768)
        Me.grpGeb05Einschluesse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGeb05Einschluesse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGeb05Einschluesse.Margin = New System.Windows.Forms.Padding(5)
        Me.grpGeb05Einschluesse.Name = "grpGeb05Einschluesse"
        Me.grpGeb05Einschluesse.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGeb05Einschluesse.Size = New System.Drawing.Size(892, 233)
        Me.grpGeb05Einschluesse.TabIndex = 4
        '
        'GenLabelEUR20
        '
        Me.GenLabelEUR20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR20.Location = New System.Drawing.Point(192, 197)
        Me.GenLabelEUR20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR20.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR20.Name = "GenLabelEUR20"
        Me.GenLabelEUR20.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR20.TabIndex = 30
        Me.GenLabelEUR20.Text = "€"
        '
        'GenNumericEdit3
        '
        Me.GenNumericEdit3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit3.EditValue = ""
        Me.GenNumericEdit3.Enabled = False
        Me.GenNumericEdit3.Fehlermeldung = Nothing
        Me.GenNumericEdit3.HideValueByDisabling = False
        Me.GenNumericEdit3.IsError = False
        Me.GenNumericEdit3.IsPflichtfeld = False
        Me.GenNumericEdit3.IsReadOnly = False
        Me.GenNumericEdit3.KillValueByDisabling = True
        Me.GenNumericEdit3.Location = New System.Drawing.Point(85, 193)
        Me.GenNumericEdit3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 15)
        Me.GenNumericEdit3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.GenNumericEdit3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit3.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit3.Name = "GenNumericEdit3"
        Me.GenNumericEdit3.NullByDisabled = True
        Me.GenNumericEdit3.NumericFormat = "n0"
        Me.GenNumericEdit3.Precision = 0
        Me.GenNumericEdit3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenNumericEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit3.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.BackColor = Tarifrechner.globalLayout.READONLY_COLOR
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit3.Properties.AutoHeight = False
        Me.GenNumericEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit3.Round1000 = False
        Me.GenNumericEdit3.ShowErrorMsg = True
        Me.GenNumericEdit3.ShowZeroValue = False
        Me.GenNumericEdit3.Size = New System.Drawing.Size(100, 25)
        Me.GenNumericEdit3.TabIndex = 29
        '
        'GenLabel11
        '
        Me.GenLabel11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel11.Location = New System.Drawing.Point(41, 198)
        Me.GenLabel11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel11.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.GenLabel11.Name = "GenLabel11"
        Me.GenLabel11.Size = New System.Drawing.Size(36, 16)
        Me.GenLabel11.TabIndex = 28
        Me.GenLabel11.Text = "VSe"
        '
        'GenLabelEUR19
        '
        Me.GenLabelEUR19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR19.Location = New System.Drawing.Point(192, 111)
        Me.GenLabelEUR19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR19.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR19.Name = "GenLabelEUR19"
        Me.GenLabelEUR19.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR19.TabIndex = 27
        Me.GenLabelEUR19.Text = "€"
        '
        'GenNumericEdit2
        '
        Me.GenNumericEdit2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit2.EditValue = ""
        Me.GenNumericEdit2.Enabled = False
        Me.GenNumericEdit2.Fehlermeldung = Nothing
        Me.GenNumericEdit2.HideValueByDisabling = False
        Me.GenNumericEdit2.IsError = False
        Me.GenNumericEdit2.IsPflichtfeld = False
        Me.GenNumericEdit2.IsReadOnly = False
        Me.GenNumericEdit2.KillValueByDisabling = True
        Me.GenNumericEdit2.Location = New System.Drawing.Point(85, 107)
        Me.GenNumericEdit2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 15)
        Me.GenNumericEdit2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.GenNumericEdit2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit2.Name = "GenNumericEdit2"
        Me.GenNumericEdit2.NullByDisabled = True
        Me.GenNumericEdit2.NumericFormat = "n0"
        Me.GenNumericEdit2.Precision = 0
        Me.GenNumericEdit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenNumericEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit2.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.BackColor = Tarifrechner.globalLayout.READONLY_COLOR
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit2.Properties.AutoHeight = False
        Me.GenNumericEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit2.Round1000 = False
        Me.GenNumericEdit2.ShowErrorMsg = True
        Me.GenNumericEdit2.ShowZeroValue = False
        Me.GenNumericEdit2.Size = New System.Drawing.Size(100, 25)
        Me.GenNumericEdit2.TabIndex = 26
        '
        'GenLabel16
        '
        Me.GenLabel16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel16.Location = New System.Drawing.Point(41, 112)
        Me.GenLabel16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel16.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.GenLabel16.Name = "GenLabel16"
        Me.GenLabel16.Size = New System.Drawing.Size(36, 16)
        Me.GenLabel16.TabIndex = 25
        Me.GenLabel16.Text = "VSe"
        '
        'GenNumericEdit1
        '
        Me.GenNumericEdit1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit1.EditValue = ""
        Me.GenNumericEdit1.Fehlermeldung = Nothing
        Me.GenNumericEdit1.HideValueByDisabling = True
        Me.GenNumericEdit1.IsError = False
        Me.GenNumericEdit1.IsPflichtfeld = False
        Me.GenNumericEdit1.IsReadOnly = True
        Me.GenNumericEdit1.KillValueByDisabling = False
        Me.GenNumericEdit1.Location = New System.Drawing.Point(427, 193)
        Me.GenNumericEdit1.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.GenNumericEdit1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit1.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bi" & _
            "s {1} ein!"
        Me.GenNumericEdit1.Name = "GenNumericEdit1"
        Me.GenNumericEdit1.NullByDisabled = True
        Me.GenNumericEdit1.NumericFormat = "n0"
        Me.GenNumericEdit1.Precision = 0
        Me.GenNumericEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit1.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenNumericEdit1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.BackColor = Tarifrechner.globalLayout.READONLY_COLOR
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit1.Properties.AutoHeight = False
        Me.GenNumericEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit1.Properties.MaxLength = 2
        Me.GenNumericEdit1.Properties.ReadOnly = True
        Me.GenNumericEdit1.Round1000 = False
        Me.GenNumericEdit1.ShowErrorMsg = True
        Me.GenNumericEdit1.ShowZeroValue = False
        Me.GenNumericEdit1.Size = New System.Drawing.Size(65, 25)
        Me.GenNumericEdit1.TabIndex = 23
        Me.GenNumericEdit1.TabStop = False
        '
        'GenLabelEUR18
        '
        Me.GenLabelEUR18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR18.Location = New System.Drawing.Point(496, 197)
        Me.GenLabelEUR18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR18.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR18.Name = "GenLabelEUR18"
        Me.GenLabelEUR18.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR18.TabIndex = 24
        Me.GenLabelEUR18.Text = "%"
        '
        'GenCheckEdit6
        '
        Me.GenCheckEdit6.Fehlermeldung = Nothing
        Me.GenCheckEdit6.IsError = False
        Me.GenCheckEdit6.IsPflichtfeld = False
        Me.GenCheckEdit6.KillCheckByDisabling = True
        Me.GenCheckEdit6.Location = New System.Drawing.Point(15, 65)
        Me.GenCheckEdit6.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.GenCheckEdit6.Name = "GenCheckEdit6"
        Me.GenCheckEdit6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GenCheckEdit6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenCheckEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenCheckEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.GenCheckEdit6.Properties.Appearance.Options.UseFont = True
        Me.GenCheckEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.GenCheckEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.GenCheckEdit6.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenCheckEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenCheckEdit6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenCheckEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenCheckEdit6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenCheckEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenCheckEdit6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenCheckEdit6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenCheckEdit6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenCheckEdit6.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenCheckEdit6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenCheckEdit6.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenCheckEdit6.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenCheckEdit6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenCheckEdit6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenCheckEdit6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenCheckEdit6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenCheckEdit6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenCheckEdit6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenCheckEdit6.Properties.AutoWidth = True
        Me.GenCheckEdit6.Properties.Caption = "Frost- / Bruchschäden an Ableitungsrohren " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "auf dem Versicherungsgrundstück" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.GenCheckEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenCheckEdit6.Size = New System.Drawing.Size(293, 33)
        Me.GenCheckEdit6.TabIndex = 3
        '
        'GenCheckEdit5
        '
        Me.GenCheckEdit5.Fehlermeldung = Nothing
        Me.GenCheckEdit5.IsError = False
        Me.GenCheckEdit5.IsPflichtfeld = False
        Me.GenCheckEdit5.KillCheckByDisabling = True
        Me.GenCheckEdit5.Location = New System.Drawing.Point(15, 151)
        Me.GenCheckEdit5.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.GenCheckEdit5.Name = "GenCheckEdit5"
        Me.GenCheckEdit5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GenCheckEdit5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenCheckEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenCheckEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.GenCheckEdit5.Properties.Appearance.Options.UseFont = True
        Me.GenCheckEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.GenCheckEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.GenCheckEdit5.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenCheckEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenCheckEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenCheckEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenCheckEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenCheckEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenCheckEdit5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenCheckEdit5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenCheckEdit5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenCheckEdit5.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenCheckEdit5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenCheckEdit5.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenCheckEdit5.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenCheckEdit5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenCheckEdit5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenCheckEdit5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenCheckEdit5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenCheckEdit5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenCheckEdit5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenCheckEdit5.Properties.AutoWidth = True
        Me.GenCheckEdit5.Properties.Caption = "Frost- / Bruchschäden an Ableitungsrohren " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "außerhalb des Versicherungsgrundstückes"
        Me.GenCheckEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenCheckEdit5.Size = New System.Drawing.Size(293, 33)
        Me.GenCheckEdit5.TabIndex = 6
        '
        'GenLabel15
        '
        Me.GenLabel15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel15.Location = New System.Drawing.Point(427, 35)
        Me.GenLabel15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel15.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.GenLabel15.Name = "GenLabel15"
        Me.GenLabel15.Size = New System.Drawing.Size(65, 16)
        Me.GenLabel15.TabIndex = 1
        Me.GenLabel15.Text = "LW"
        '
        'GenNumericEdit6
        '
        Me.GenNumericEdit6.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.EditValue = ""
        Me.GenNumericEdit6.Fehlermeldung = Nothing
        Me.GenNumericEdit6.HideValueByDisabling = True
        Me.GenNumericEdit6.IsError = False
        Me.GenNumericEdit6.IsPflichtfeld = False
        Me.GenNumericEdit6.IsReadOnly = True
        Me.GenNumericEdit6.KillValueByDisabling = False
        Me.GenNumericEdit6.Location = New System.Drawing.Point(427, 107)
        Me.GenNumericEdit6.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.GenNumericEdit6.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit6.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bi" & _
            "s {1} ein!"
        Me.GenNumericEdit6.Name = "GenNumericEdit6"
        Me.GenNumericEdit6.NullByDisabled = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class

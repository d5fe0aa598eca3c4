Partial Class panelGUVAllgemeineFragen
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.   
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGUVAllgemeineFragen))
        Me.grp01bVereinbarungenGSO = New Tarifrechner.genGroupBox
        Me.txtVereinbarung4 = New Tarifrechner.genTextEdit
        Me.GenLabel5 = New Tarifrechner.genLabel
        Me.txtVereinbarung3 = New Tarifrechner.genTextEdit
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.txtVereinbarung2 = New Tarifrechner.genTextEdit
        Me.txtVereinbarung1 = New Tarifrechner.genTextEdit
        Me.lblVereinbarung1 = New Tarifrechner.genLabel
        Me.lblVereinbarung2 = New Tarifrechner.genLabel
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.grp00LaufzeitZahlweise = New Tarifrechner.genGroupBox
        Me.lblJährlich = New Tarifrechner.genLabel
        Me.lblEinmalig = New Tarifrechner.genLabel
        Me.GenLabel6 = New Tarifrechner.genLabel
        Me.GenLabel7 = New Tarifrechner.genLabel
        Me.txtVertrag = New Tarifrechner.genTextEdit
        Me.GenLabel8 = New Tarifrechner.genLabel
        Me.optVertrag = New Tarifrechner.genOptionBox
        Me.GenLabel4 = New Tarifrechner.genLabel
        Me.GenLabel3 = New Tarifrechner.genLabel
        Me.lblZahlweise = New Tarifrechner.genLabel
        Me.optZahlweise = New Tarifrechner.genOptionBox
        Me.dtmVertragsende = New DevExpress.XtraEditors.DateEdit
        Me.sufVertragsende = New Tarifrechner.genLabel
        Me.optVertragsdauer = New Tarifrechner.genOptionBox
        Me.dtmVertragsbeginn = New DevExpress.XtraEditors.DateEdit
        Me.sufVertragsbeginn = New Tarifrechner.genLabel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.lblVertragsbeginn = New Tarifrechner.genLabel
        Me.lblVertragsdauer = New Tarifrechner.genLabel
        Me.grp01WeitereAngaben = New Tarifrechner.genGroupBox
        Me.txtAbwBetriebsart = New Tarifrechner.genTextEdit
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.memoVereinbarungen = New DevExpress.XtraEditors.MemoEdit
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.GenLabel11 = New Tarifrechner.genLabel
        Me.grpRisikoanschrift = New Tarifrechner.genGroupBox
        Me.cmdAnschriftUebernehmen = New DevExpress.XtraEditors.SimpleButton
        Me.txtPLZ = New Tarifrechner.genTextEdit
        Me.txtOrt = New Tarifrechner.genTextEdit
        Me.txtStrasse = New Tarifrechner.genTextEdit
        Me.lblStrasse = New Tarifrechner.genLabel
        Me.lblPLZOrt = New Tarifrechner.genLabel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        CType(Me.grp01bVereinbarungenGSO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01bVereinbarungenGSO.SuspendLayout()
        CType(Me.txtVereinbarung4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVereinbarung3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVereinbarung2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVereinbarung1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp00LaufzeitZahlweise, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp00LaufzeitZahlweise.SuspendLayout()
        CType(Me.txtVertrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optVertrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optZahlweise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsende.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsende.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optVertragsdauer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsbeginn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsbeginn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01WeitereAngaben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01WeitereAngaben.SuspendLayout()
        CType(Me.txtAbwBetriebsart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoVereinbarungen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpRisikoanschrift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRisikoanschrift.SuspendLayout()
        CType(Me.txtPLZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStrasse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grp01bVereinbarungenGSO
        '
        Me.grp01bVereinbarungenGSO.AktivesPanel = True
        Me.grp01bVereinbarungenGSO.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp01bVereinbarungenGSO.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp01bVereinbarungenGSO.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01bVereinbarungenGSO.Appearance.Options.UseBackColor = True
        Me.grp01bVereinbarungenGSO.Appearance.Options.UseBorderColor = True
        Me.grp01bVereinbarungenGSO.Appearance.Options.UseFont = True
        Me.grp01bVereinbarungenGSO.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01bVereinbarungenGSO.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp01bVereinbarungenGSO.AppearanceCaption.Options.UseFont = True
        Me.grp01bVereinbarungenGSO.AppearanceCaption.Options.UseForeColor = True
        Me.grp01bVereinbarungenGSO.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.txtVereinbarung4)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.GenLabel5)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.txtVereinbarung3)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.GenLabel2)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.txtVereinbarung2)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.txtVereinbarung1)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.lblVereinbarung1)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.lblVereinbarung2)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.PictureBox9)
        Me.grp01bVereinbarungenGSO.FireScrollEventOnMouseWheel = True
        Me.grp01bVereinbarungenGSO.Label = "Vereinbarungen"
        Me.grp01bVereinbarungenGSO.Location = New System.Drawing.Point(0, 518)
        Me.grp01bVereinbarungenGSO.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01bVereinbarungenGSO.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01bVereinbarungenGSO.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01bVereinbarungenGSO.Name = "grp01bVereinbarungenGSO"
        Me.grp01bVereinbarungenGSO.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01bVereinbarungenGSO.Size = New System.Drawing.Size(944, 177)
        Me.grp01bVereinbarungenGSO.TabIndex = 10
        '
        'txtVereinbarung4
        '
        Me.txtVereinbarung4.EditValue = ""
        Me.txtVereinbarung4.Enabled = False
        Me.txtVereinbarung4.Fehlermeldung = Nothing
        Me.txtVereinbarung4.HideValueByDisabling = True
        Me.txtVereinbarung4.IsError = False
        Me.txtVereinbarung4.IsPflichtfeld = False
        Me.txtVereinbarung4.IsReadOnly = False
        Me.txtVereinbarung4.KillValueByDisabling = False
        Me.txtVereinbarung4.Location = New System.Drawing.Point(417, 138)
        Me.txtVereinbarung4.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVereinbarung4.Name = "txtVereinbarung4"
        Me.txtVereinbarung4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung4.Properties.Appearance.Options.UseFont = True
        Me.txtVereinbarung4.Properties.Appearance.Options.UseForeColor = True
        Me.txtVereinbarung4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVereinbarung4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVereinbarung4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVereinbarung4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVereinbarung4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung4.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVereinbarung4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVereinbarung4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVereinbarung4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVereinbarung4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVereinbarung4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVereinbarung4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung4.Properties.AutoHeight = False
        Me.txtVereinbarung4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVereinbarung4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVereinbarung4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVereinbarung4.Properties.MaxLength = 80
        Me.txtVereinbarung4.Size = New System.Drawing.Size(488, 25)
        Me.txtVereinbarung4.TabIndex = 25
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel5.Location = New System.Drawing.Point(17, 141)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(387, 14)
        Me.GenLabel5.TabIndex = 24
        Me.GenLabel5.Text = "Vereinbarungen zur Annahme wurden getroffen mit"
        '
        'txtVereinbarung3
        '
        Me.txtVereinbarung3.EditValue = ""
        Me.txtVereinbarung3.Enabled = False
        Me.txtVereinbarung3.Fehlermeldung = Nothing
        Me.txtVereinbarung3.HideValueByDisabling = True
        Me.txtVereinbarung3.IsError = False
        Me.txtVereinbarung3.IsPflichtfeld = False
        Me.txtVereinbarung3.IsReadOnly = False
        Me.txtVereinbarung3.KillValueByDisabling = False
        Me.txtVereinbarung3.Location = New System.Drawing.Point(417, 96)
        Me.txtVereinbarung3.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVereinbarung3.Name = "txtVereinbarung3"
        Me.txtVereinbarung3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung3.Properties.Appearance.Options.UseFont = True
        Me.txtVereinbarung3.Properties.Appearance.Options.UseForeColor = True
        Me.txtVereinbarung3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVereinbarung3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVereinbarung3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVereinbarung3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVereinbarung3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung3.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVereinbarung3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVereinbarung3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVereinbarung3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVereinbarung3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVereinbarung3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVereinbarung3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung3.Properties.AutoHeight = False
        Me.txtVereinbarung3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVereinbarung3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVereinbarung3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVereinbarung3.Properties.MaxLength = 80
        Me.txtVereinbarung3.Size = New System.Drawing.Size(488, 25)
        Me.txtVereinbarung3.TabIndex = 23
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel2.Location = New System.Drawing.Point(17, 99)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(387, 28)
        Me.GenLabel2.TabIndex = 22
        Me.GenLabel2.Text = "Vereinbarungen zur Höhe der Versicherungssummen wurden getroffen mit"
        '
        'txtVereinbarung2
        '
        Me.txtVereinbarung2.EditValue = ""
        Me.txtVereinbarung2.Enabled = False
        Me.txtVereinbarung2.Fehlermeldung = Nothing
        Me.txtVereinbarung2.HideValueByDisabling = True
        Me.txtVereinbarung2.IsError = False
        Me.txtVereinbarung2.IsPflichtfeld = False
        Me.txtVereinbarung2.IsReadOnly = False
        Me.txtVereinbarung2.KillValueByDisabling = False
        Me.txtVereinbarung2.Location = New System.Drawing.Point(417, 64)
        Me.txtVereinbarung2.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVereinbarung2.Name = "txtVereinbarung2"
        Me.txtVereinbarung2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung2.Properties.Appearance.Options.UseFont = True
        Me.txtVereinbarung2.Properties.Appearance.Options.UseForeColor = True
        Me.txtVereinbarung2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVereinbarung2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVereinbarung2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVereinbarung2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVereinbarung2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVereinbarung2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung2.Properties.AutoHeight = False
        Me.txtVereinbarung2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVereinbarung2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVereinbarung2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVereinbarung2.Properties.MaxLength = 80
        Me.txtVereinbarung2.Size = New System.Drawing.Size(488, 25)
        Me.txtVereinbarung2.TabIndex = 21
        '
        'txtVereinbarung1
        '
        Me.txtVereinbarung1.EditValue = ""
        Me.txtVereinbarung1.Enabled = False
        Me.txtVereinbarung1.Fehlermeldung = Nothing
        Me.txtVereinbarung1.HideValueByDisabling = True
        Me.txtVereinbarung1.IsError = False
        Me.txtVereinbarung1.IsPflichtfeld = False
        Me.txtVereinbarung1.IsReadOnly = False
        Me.txtVereinbarung1.KillValueByDisabling = False
        Me.txtVereinbarung1.Location = New System.Drawing.Point(417, 32)
        Me.txtVereinbarung1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVereinbarung1.Name = "txtVereinbarung1"
        Me.txtVereinbarung1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung1.Properties.Appearance.Options.UseFont = True
        Me.txtVereinbarung1.Properties.Appearance.Options.UseForeColor = True
        Me.txtVereinbarung1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVereinbarung1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVereinbarung1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVereinbarung1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVereinbarung1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVereinbarung1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung1.Properties.AutoHeight = False
        Me.txtVereinbarung1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVereinbarung1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVereinbarung1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVereinbarung1.Properties.MaxLength = 80
        Me.txtVereinbarung1.Size = New System.Drawing.Size(488, 25)
        Me.txtVereinbarung1.TabIndex = 20
        '
        'lblVereinbarung1
        '
        Me.lblVereinbarung1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVereinbarung1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVereinbarung1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVereinbarung1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVereinbarung1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVereinbarung1.Location = New System.Drawing.Point(17, 37)
        Me.lblVereinbarung1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVereinbarung1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVereinbarung1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVereinbarung1.Name = "lblVereinbarung1"
        Me.lblVereinbarung1.Size = New System.Drawing.Size(387, 14)
        Me.lblVereinbarung1.TabIndex = 0
        Me.lblVereinbarung1.Text = "Vereinbarungen zum Beitrag wurden getroffen mit"
        '
        'lblVereinbarung2
        '
        Me.lblVereinbarung2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVereinbarung2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVereinbarung2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVereinbarung2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVereinbarung2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVereinbarung2.Location = New System.Drawing.Point(17, 67)
        Me.lblVereinbarung2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVereinbarung2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVereinbarung2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVereinbarung2.Name = "lblVereinbarung2"
        Me.lblVereinbarung2.Size = New System.Drawing.Size(387, 14)
        Me.lblVereinbarung2.TabIndex = 3
        Me.lblVereinbarung2.Text = "Vereinbarungen zum Tagegeld wurden getroffen mit"
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox9.TabIndex = 19
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'grp00LaufzeitZahlweise
        '
        Me.grp00LaufzeitZahlweise.AktivesPanel = True
        Me.grp00LaufzeitZahlweise.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp00LaufzeitZahlweise.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp00LaufzeitZahlweise.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00LaufzeitZahlweise.Appearance.Options.UseBackColor = True
        Me.grp00LaufzeitZahlweise.Appearance.Options.UseBorderColor = True
        Me.grp00LaufzeitZahlweise.Appearance.Options.UseFont = True
        Me.grp00LaufzeitZahlweise.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00LaufzeitZahlweise.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp00LaufzeitZahlweise.AppearanceCaption.Options.UseFont = True
        Me.grp00LaufzeitZahlweise.AppearanceCaption.Options.UseForeColor = True
        Me.grp00LaufzeitZahlweise.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblJährlich)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblEinmalig)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel6)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel7)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.txtVertrag)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel8)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.optVertrag)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel4)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel3)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblZahlweise)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.optZahlweise)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.dtmVertragsende)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.sufVertragsende)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.optVertragsdauer)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.dtmVertragsbeginn)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.sufVertragsbeginn)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.PictureBox5)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblVertragsbeginn)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblVertragsdauer)
        Me.grp00LaufzeitZahlweise.FireScrollEventOnMouseWheel = True
        Me.grp00LaufzeitZahlweise.Label = "Vertragsdauer, -laufzeit, Zahlweise"
        Me.grp00LaufzeitZahlweise.Location = New System.Drawing.Point(0, 0)
        Me.grp00LaufzeitZahlweise.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp00LaufzeitZahlweise.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp00LaufzeitZahlweise.Margin = New System.Windows.Forms.Padding(5)
        Me.grp00LaufzeitZahlweise.Name = "grp00LaufzeitZahlweise"
        Me.grp00LaufzeitZahlweise.Padding = New System.Windows.Forms.Padding(5)
        Me.grp00LaufzeitZahlweise.Size = New System.Drawing.Size(944, 236)
        Me.grp00LaufzeitZahlweise.TabIndex = 2
        '
        'lblJährlich
        '
        Me.lblJährlich.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblJährlich.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJährlich.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJährlich.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblJährlich.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblJährlich.Location = New System.Drawing.Point(417, 132)
        Me.lblJährlich.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJährlich.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJährlich.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblJährlich.Name = "lblJährlich"
        Me.lblJährlich.Size = New System.Drawing.Size(86, 14)
        Me.lblJährlich.TabIndex = 31
        Me.lblJährlich.Text = "Einmalbeitrag"
        Me.lblJährlich.Visible = False
        '
        'lblEinmalig
        '
        Me.lblEinmalig.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblEinmalig.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEinmalig.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEinmalig.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEinmalig.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblEinmalig.Location = New System.Drawing.Point(417, 132)
        Me.lblEinmalig.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblEinmalig.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEinmalig.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblEinmalig.Name = "lblEinmalig"
        Me.lblEinmalig.Size = New System.Drawing.Size(52, 14)
        Me.lblEinmalig.TabIndex = 30
        Me.lblEinmalig.Text = "Einmalig"
        Me.lblEinmalig.Visible = False
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel6.Location = New System.Drawing.Point(27, 201)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(58, 14)
        Me.GenLabel6.TabIndex = 13
        Me.GenLabel6.Text = "Wenn ja:"
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel7.Location = New System.Drawing.Point(105, 201)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(105, 14)
        Me.GenLabel7.TabIndex = 14
        Me.GenLabel7.Text = "Vertragsnummer"
        '
        'txtVertrag
        '
        Me.txtVertrag.EditValue = ""
        Me.txtVertrag.Enabled = False
        Me.txtVertrag.Fehlermeldung = Nothing
        Me.txtVertrag.HideValueByDisabling = True
        Me.txtVertrag.IsError = False
        Me.txtVertrag.IsPflichtfeld = False
        Me.txtVertrag.IsReadOnly = False
        Me.txtVertrag.KillValueByDisabling = False
        Me.txtVertrag.Location = New System.Drawing.Point(417, 196)
        Me.txtVertrag.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVertrag.Name = "txtVertrag"
        Me.txtVertrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.Appearance.Options.UseFont = True
        Me.txtVertrag.Properties.Appearance.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVertrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVertrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVertrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVertrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVertrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVertrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVertrag.Properties.AutoHeight = False
        Me.txtVertrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVertrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVertrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVertrag.Properties.MaxLength = 80
        Me.txtVertrag.Size = New System.Drawing.Size(245, 25)
        Me.txtVertrag.TabIndex = 29
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel8.Location = New System.Drawing.Point(17, 169)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(155, 14)
        Me.GenLabel8.TabIndex = 11
        Me.GenLabel8.Text = "Bestandsvertrag"
        '
        'optVertrag
        '
        Me.optVertrag.EditValue = False
        Me.optVertrag.Location = New System.Drawing.Point(417, 164)
        Me.optVertrag.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optVertrag.Name = "optVertrag"
        Me.optVertrag.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optVertrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.Appearance.Options.UseBackColor = True
        Me.optVertrag.Properties.Appearance.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optVertrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optVertrag.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optVertrag.Size = New System.Drawing.Size(120, 25)
        Me.optVertrag.TabIndex = 12
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel4.Location = New System.Drawing.Point(422, 94)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(37, 16)
        Me.GenLabel4.TabIndex = 6
        Me.GenLabel4.Text = "bis"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel3.Location = New System.Drawing.Point(422, 64)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(37, 16)
        Me.GenLabel3.TabIndex = 3
        Me.GenLabel3.Text = "von"
        '
        'lblZahlweise
        '
        Me.lblZahlweise.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblZahlweise.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZahlweise.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZahlweise.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblZahlweise.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblZahlweise.Location = New System.Drawing.Point(17, 132)
        Me.lblZahlweise.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZahlweise.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZahlweise.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblZahlweise.Name = "lblZahlweise"
        Me.lblZahlweise.Size = New System.Drawing.Size(155, 16)
        Me.lblZahlweise.TabIndex = 9
        Me.lblZahlweise.Text = "Zahlweise"
        '
        'optZahlweise
        '
        Me.optZahlweise.EditValue = CType(1, Short)
        Me.optZahlweise.Location = New System.Drawing.Point(417, 121)
        Me.optZahlweise.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optZahlweise.Name = "optZahlweise"
        Me.optZahlweise.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optZahlweise.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.Appearance.Options.UseBackColor = True
        Me.optZahlweise.Properties.Appearance.Options.UseFont = True
        Me.optZahlweise.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optZahlweise.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.AppearanceFocused.Options.UseFont = True
        Me.optZahlweise.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optZahlweise.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optZahlweise.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Jährlich"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "½ jährlich"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "¼ jährlich"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(12, Short), "Monatlich")})
        Me.optZahlweise.Size = New System.Drawing.Size(388, 37)
        Me.optZahlweise.TabIndex = 10
        '
        'dtmVertragsende
        '
        Me.dtmVertragsende.EditValue = Nothing
        Me.dtmVertragsende.Enabled = False
        Me.dtmVertragsende.Location = New System.Drawing.Point(467, 90)
        Me.dtmVertragsende.Name = "dtmVertragsende"
        Me.dtmVertragsende.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.Appearance.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.dtmVertragsende.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dtmVertragsende.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dtmVertragsende.Properties.AppearanceDisabled.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dtmVertragsende.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDown.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.dtmVertragsende.Properties.AppearanceWeekNumber.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceWeekNumber.Options.UseFont = True
        Me.dtmVertragsende.Properties.AutoHeight = False
        Me.dtmVertragsende.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.dtmVertragsende.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtmVertragsende.Properties.LookAndFeel.SkinName = "Rentador"
        Me.dtmVertragsende.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dtmVertragsende.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtmVertragsende.Size = New System.Drawing.Size(100, 25)
        Me.dtmVertragsende.TabIndex = 7
        '
        'sufVertragsende
        '
        Me.sufVertragsende.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVertragsende.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVertragsende.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVertragsende.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufVertragsende.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufVertragsende.Location = New System.Drawing.Point(574, 94)
        Me.sufVertragsende.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVertragsende.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVertragsende.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.sufVertragsende.Name = "sufVertragsende"
        Me.sufVertragsende.Size = New System.Drawing.Size(72, 16)
        Me.sufVertragsende.TabIndex = 8
        Me.sufVertragsende.Text = "(TT.MM.JJJJ)"
        '
        'optVertragsdauer
        '
        Me.optVertragsdauer.EditValue = CType(1, Short)
        Me.optVertragsdauer.Location = New System.Drawing.Point(417, 23)
        Me.optVertragsdauer.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optVertragsdauer.Name = "optVertragsdauer"
        Me.optVertragsdauer.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optVertragsdauer.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.Appearance.Options.UseBackColor = True
        Me.optVertragsdauer.Properties.Appearance.Options.UseFont = True
        Me.optVertragsdauer.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optVertragsdauer.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.AppearanceFocused.Options.UseFont = True
        Me.optVertragsdauer.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optVertragsdauer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optVertragsdauer.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1 Jahr"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "3 Jahre"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Individuell")})
        Me.optVertragsdauer.Size = New System.Drawing.Size(292, 31)
        Me.optVertragsdauer.TabIndex = 1
        '
        'dtmVertragsbeginn
        '
        Me.dtmVertragsbeginn.EditValue = Nothing
        Me.dtmVertragsbeginn.Location = New System.Drawing.Point(467, 59)
        Me.dtmVertragsbeginn.Name = "dtmVertragsbeginn"
        Me.dtmVertragsbeginn.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.Appearance.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDown.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceWeekNumber.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceWeekNumber.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AutoHeight = False
        Me.dtmVertragsbeginn.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.dtmVertragsbeginn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtmVertragsbeginn.Properties.LookAndFeel.SkinName = "Rentador"
        Me.dtmVertragsbeginn.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dtmVertragsbeginn.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtmVertragsbeginn.Size = New System.Drawing.Size(100, 25)
        Me.dtmVertragsbeginn.TabIndex = 4
        '
        'sufVertragsbeginn
        '
        Me.sufVertragsbeginn.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVertragsbeginn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVertragsbeginn.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVertragsbeginn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufVertragsbeginn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufVertragsbeginn.Location = New System.Drawing.Point(574, 63)
        Me.sufVertragsbeginn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVertragsbeginn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVertragsbeginn.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.sufVertragsbeginn.Name = "sufVertragsbeginn"
        Me.sufVertragsbeginn.Size = New System.Drawing.Size(72, 16)
        Me.sufVertragsbeginn.TabIndex = 5
        Me.sufVertragsbeginn.Text = "(TT.MM.JJJJ)"
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 19
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'lblVertragsbeginn
        '
        Me.lblVertragsbeginn.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVertragsbeginn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVertragsbeginn.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVertragsbeginn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVertragsbeginn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVertragsbeginn.Location = New System.Drawing.Point(17, 67)
        Me.lblVertragsbeginn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVertragsbeginn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVertragsbeginn.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVertragsbeginn.Name = "lblVertragsbeginn"
        Me.lblVertragsbeginn.Size = New System.Drawing.Size(195, 16)
        Me.lblVertragsbeginn.TabIndex = 2
        Me.lblVertragsbeginn.Text = "Vertragslaufzeit"
        '
        'lblVertragsdauer
        '
        Me.lblVertragsdauer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVertragsdauer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVertragsdauer.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVertragsdauer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVertragsdauer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVertragsdauer.Location = New System.Drawing.Point(17, 35)
        Me.lblVertragsdauer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVertragsdauer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVertragsdauer.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVertragsdauer.Name = "lblVertragsdauer"
        Me.lblVertragsdauer.Size = New System.Drawing.Size(195, 16)
        Me.lblVertragsdauer.TabIndex = 0
        Me.lblVertragsdauer.Text = "Vertragsdauer"
        '
        'grp01WeitereAngaben
        '
        Me.grp01WeitereAngaben.AktivesPanel = True
        Me.grp01WeitereAngaben.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp01WeitereAngaben.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp01WeitereAngaben.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01WeitereAngaben.Appearance.Options.UseBackColor = True
        Me.grp01WeitereAngaben.Appearance.Options.UseBorderColor = True
        Me.grp01WeitereAngaben.Appearance.Options.UseFont = True
        Me.grp01WeitereAngaben.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01WeitereAngaben.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp01WeitereAngaben.AppearanceCaption.Options.UseFont = True
        Me.grp01WeitereAngaben.AppearanceCaption.Options.UseForeColor = True
        Me.grp01WeitereAngaben.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01WeitereAngaben.Controls.Add(Me.txtAbwBetriebsart)
        Me.grp01WeitereAngaben.Controls.Add(Me.GenLabel1)
        Me.grp01WeitereAngaben.Controls.Add(Me.memoVereinbarungen)
        Me.grp01WeitereAngaben.Controls.Add(Me.PictureBox7)
        Me.grp01WeitereAngaben.Controls.Add(Me.GenLabel11)
        Me.grp01WeitereAngaben.FireScrollEventOnMouseWheel = True
        Me.grp01WeitereAngaben.Label = "Weitere Angaben"
        Me.grp01WeitereAngaben.Location = New System.Drawing.Point(0, 361)
        Me.grp01WeitereAngaben.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01WeitereAngaben.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01WeitereAngaben.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01WeitereAngaben.Name = "grp01WeitereAngaben"
        Me.grp01WeitereAngaben.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01WeitereAngaben.Size = New System.Drawing.Size(944, 147)
        Me.grp01WeitereAngaben.TabIndex = 3
        '
        'txtAbwBetriebsart
        '
        Me.txtAbwBetriebsart.EditValue = ""
        Me.txtAbwBetriebsart.Fehlermeldung = Nothing
        Me.txtAbwBetriebsart.HideValueByDisabling = True
        Me.txtAbwBetriebsart.IsError = False
        Me.txtAbwBetriebsart.IsPflichtfeld = False
        Me.txtAbwBetriebsart.IsReadOnly = False
        Me.txtAbwBetriebsart.KillValueByDisabling = False
        Me.txtAbwBetriebsart.Location = New System.Drawing.Point(381, 86)
        Me.txtAbwBetriebsart.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtAbwBetriebsart.Name = "txtAbwBetriebsart"
        Me.txtAbwBetriebsart.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAbwBetriebsart.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAbwBetriebsart.Properties.Appearance.Options.UseFont = True
        Me.txtAbwBetriebsart.Properties.Appearance.Options.UseForeColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAbwBetriebsart.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAbwBetriebsart.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtAbwBetriebsart.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtAbwBetriebsart.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAbwBetriebsart.Properties.AutoHeight = False
        Me.txtAbwBetriebsart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtAbwBetriebsart.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtAbwBetriebsart.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAbwBetriebsart.Properties.MaxLength = 80
        Me.txtAbwBetriebsart.Size = New System.Drawing.Size(488, 25)
        Me.txtAbwBetriebsart.TabIndex = 1
        Me.txtAbwBetriebsart.Visible = False
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(-19, 91)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(387, 14)
        Me.GenLabel1.TabIndex = 0
        Me.GenLabel1.Text = "Abweichende Betriebsart/erw. Betriebsartenbeschreibung"
        Me.GenLabel1.Visible = False
        '
        'memoVereinbarungen
        '
        Me.memoVereinbarungen.EditValue = ""
        Me.memoVereinbarungen.Location = New System.Drawing.Point(417, 30)
        Me.memoVereinbarungen.Name = "memoVereinbarungen"
        Me.memoVereinbarungen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoVereinbarungen.Properties.Appearance.Options.UseFont = True
        Me.memoVereinbarungen.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.memoVereinbarungen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoVereinbarungen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.memoVereinbarungen.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.memoVereinbarungen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.memoVereinbarungen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.memoVereinbarungen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoVereinbarungen.Properties.AppearanceFocused.Options.UseFont = True
        Me.memoVereinbarungen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoVereinbarungen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.memoVereinbarungen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.memoVereinbarungen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.memoVereinbarungen.Size = New System.Drawing.Size(488, 107)
        Me.memoVereinbarungen.TabIndex = 3
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox7.TabIndex = 19
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'GenLabel11
        '
        Me.GenLabel11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel11.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel11.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel11.Name = "GenLabel11"
        Me.GenLabel11.Size = New System.Drawing.Size(235, 14)
        Me.GenLabel11.TabIndex = 2
        Me.GenLabel11.Text = "Besondere Hinweise/Vereinbarungen"
        '
        'grpRisikoanschrift
        '
        Me.grpRisikoanschrift.AktivesPanel = True
        Me.grpRisikoanschrift.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpRisikoanschrift.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpRisikoanschrift.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRisikoanschrift.Appearance.Options.UseBackColor = True
        Me.grpRisikoanschrift.Appearance.Options.UseBorderColor = True
        Me.grpRisikoanschrift.Appearance.Options.UseFont = True
        Me.grpRisikoanschrift.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRisikoanschrift.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpRisikoanschrift.AppearanceCaption.Options.UseFont = True
        Me.grpRisikoanschrift.AppearanceCaption.Options.UseForeColor = True
        Me.grpRisikoanschrift.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpRisikoanschrift.Controls.Add(Me.cmdAnschriftUebernehmen)
        Me.grpRisikoanschrift.Controls.Add(Me.txtPLZ)
        Me.grpRisikoanschrift.Controls.Add(Me.txtOrt)
        Me.grpRisikoanschrift.Controls.Add(Me.txtStrasse)
        Me.grpRisikoanschrift.Controls.Add(Me.lblStrasse)
        Me.grpRisikoanschrift.Controls.Add(Me.lblPLZOrt)
        Me.grpRisikoanschrift.Controls.Add(Me.PictureBox2)
        Me.grpRisikoanschrift.Label = "Risikoanschrift"
        Me.grpRisikoanschrift.Location = New System.Drawing.Point(0, 246)
        Me.grpRisikoanschrift.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpRisikoanschrift.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpRisikoanschrift.Margin = New System.Windows.Forms.Padding(5)
        Me.grpRisikoanschrift.Name = "grpRisikoanschrift"
        Me.grpRisikoanschrift.Padding = New System.Windows.Forms.Padding(5)
        Me.grpRisikoanschrift.Size = New System.Drawing.Size(944, 105)
        Me.grpRisikoanschrift.TabIndex = 11
        Me.grpRisikoanschrift.UseDisabledStatePainter = False
        Me.grpRisikoanschrift.Visible = False
        '
        'cmdAnschriftUebernehmen
        '
        Me.cmdAnschriftUebernehmen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAnschriftUebernehmen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdAnschriftUebernehmen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAnschriftUebernehmen.Appearance.Options.UseBackColor = True
        Me.cmdAnschriftUebernehmen.Appearance.Options.UseFont = True
        Me.cmdAnschriftUebernehmen.Appearance.Options.UseForeColor = True
        Me.cmdAnschriftUebernehmen.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAnschriftUebernehmen.ImageLocation = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.cmdAnschriftUebernehmen.Location = New System.Drawing.Point(733, 94)
        Me.cmdAnschriftUebernehmen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAnschriftUebernehmen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAnschriftUebernehmen.Name = "cmdAnschriftUebernehmen"
        Me.cmdAnschriftUebernehmen.Size = New System.Drawing.Size(201, 20)
        Me.cmdAnschriftUebernehmen.TabIndex = 5
        Me.cmdAnschriftUebernehmen.TabStop = False
        Me.cmdAnschriftUebernehmen.Text = "Anschriftsdaten übernehmen"
        Me.cmdAnschriftUebernehmen.Visible = False
        '
        'txtPLZ
        '
        Me.txtPLZ.EditValue = ""
        Me.txtPLZ.Fehlermeldung = Nothing
        Me.txtPLZ.HideValueByDisabling = True
        Me.txtPLZ.IsError = False
        Me.txtPLZ.IsPflichtfeld = False
        Me.txtPLZ.IsReadOnly = False
        Me.txtPLZ.KillValueByDisabling = False
        Me.txtPLZ.Location = New System.Drawing.Point(417, 63)
        Me.txtPLZ.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.txtPLZ.Name = "txtPLZ"
        Me.txtPLZ.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtPLZ.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPLZ.Properties.Appearance.Options.UseFont = True
        Me.txtPLZ.Properties.Appearance.Options.UseForeColor = True
        Me.txtPLZ.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtPLZ.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtPLZ.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtPLZ.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtPLZ.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPLZ.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtPLZ.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtPLZ.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtPLZ.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtPLZ.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtPLZ.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPLZ.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtPLZ.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtPLZ.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtPLZ.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtPLZ.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPLZ.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPLZ.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtPLZ.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPLZ.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtPLZ.Properties.AutoHeight = False
        Me.txtPLZ.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtPLZ.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtPLZ.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPLZ.Properties.MaxLength = 5
        Me.txtPLZ.Size = New System.Drawing.Size(53, 25)
        Me.txtPLZ.TabIndex = 3
        '
        'txtOrt
        '
        Me.txtOrt.EditValue = ""
        Me.txtOrt.Fehlermeldung = Nothing
        Me.txtOrt.HideValueByDisabling = True
        Me.txtOrt.IsError = False
        Me.txtOrt.IsPflichtfeld = False
        Me.txtOrt.IsReadOnly = False
        Me.txtOrt.KillValueByDisabling = False
        Me.txtOrt.Location = New System.Drawing.Point(478, 63)
        Me.txtOrt.Margin = New System.Windows.Forms.Padding(4, 4, 10, 3)
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtOrt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtOrt.Properties.Appearance.Options.UseFont = True
        Me.txtOrt.Properties.Appearance.Options.UseForeColor = True
        Me.txtOrt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtOrt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtOrt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtOrt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtOrt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtOrt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtOrt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtOrt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtOrt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtOrt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtOrt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtOrt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtOrt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtOrt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtOrt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtOrt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtOrt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtOrt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtOrt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtOrt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtOrt.Properties.AutoHeight = False
        Me.txtOrt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtOrt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtOrt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtOrt.Properties.MaxLength = 80
        Me.txtOrt.Size = New System.Drawing.Size(184, 25)
        Me.txtOrt.TabIndex = 4
        '
        'txtStrasse
        '
        Me.txtStrasse.Fehlermeldung = Nothing
        Me.txtStrasse.HideValueByDisabling = True
        Me.txtStrasse.IsError = False
        Me.txtStrasse.IsPflichtfeld = False
        Me.txtStrasse.IsReadOnly = False
        Me.txtStrasse.KillValueByDisabling = False
        Me.txtStrasse.Location = New System.Drawing.Point(417, 31)
        Me.txtStrasse.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtStrasse.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtStrasse.Properties.Appearance.Options.UseFont = True
        Me.txtStrasse.Properties.Appearance.Options.UseForeColor = True
        Me.txtStrasse.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtStrasse.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtStrasse.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtStrasse.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtStrasse.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtStrasse.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtStrasse.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtStrasse.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtStrasse.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtStrasse.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtStrasse.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtStrasse.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtStrasse.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtStrasse.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtStrasse.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtStrasse.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtStrasse.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtStrasse.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtStrasse.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtStrasse.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtStrasse.Properties.AutoHeight = False
        Me.txtStrasse.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtStrasse.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtStrasse.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtStrasse.Properties.MaxLength = 80
        Me.txtStrasse.Size = New System.Drawing.Size(245, 25)
        Me.txtStrasse.TabIndex = 1
        '
        'lblStrasse
        '
        Me.lblStrasse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblStrasse.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblStrasse.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblStrasse.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblStrasse.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblStrasse.Location = New System.Drawing.Point(12, 35)
        Me.lblStrasse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblStrasse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblStrasse.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(341, 14)
        Me.lblStrasse.TabIndex = 0
        Me.lblStrasse.Text = "Straße, Hausnummer (oder Flurstück und Flurnummer)"
        '
        'lblPLZOrt
        '
        Me.lblPLZOrt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblPLZOrt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPLZOrt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPLZOrt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPLZOrt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPLZOrt.Location = New System.Drawing.Point(12, 67)
        Me.lblPLZOrt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblPLZOrt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPLZOrt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblPLZOrt.Name = "lblPLZOrt"
        Me.lblPLZOrt.Size = New System.Drawing.Size(195, 16)
        Me.lblPLZOrt.TabIndex = 2
        Me.lblPLZOrt.Text = "Postleitzahl, Ort"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'panelGUVAllgemeineFragen
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpRisikoanschrift)
        Me.Controls.Add(Me.grp01bVereinbarungenGSO)
        Me.Controls.Add(Me.grp00LaufzeitZahlweise)
        Me.Controls.Add(Me.grp01WeitereAngaben)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelGUVAllgemeineFragen"
        Me.Size = New System.Drawing.Size(949, 844)
        CType(Me.grp01bVereinbarungenGSO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01bVereinbarungenGSO.ResumeLayout(False)
        Me.grp01bVereinbarungenGSO.PerformLayout()
        CType(Me.txtVereinbarung4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVereinbarung3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVereinbarung2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVereinbarung1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp00LaufzeitZahlweise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp00LaufzeitZahlweise.ResumeLayout(False)
        Me.grp00LaufzeitZahlweise.PerformLayout()
        CType(Me.txtVertrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optVertrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optZahlweise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsende.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsende.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optVertragsdauer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsbeginn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsbeginn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01WeitereAngaben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01WeitereAngaben.ResumeLayout(False)
        Me.grp01WeitereAngaben.PerformLayout()
        CType(Me.txtAbwBetriebsart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoVereinbarungen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpRisikoanschrift, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRisikoanschrift.ResumeLayout(False)
        Me.grpRisikoanschrift.PerformLayout()
        CType(Me.txtPLZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStrasse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

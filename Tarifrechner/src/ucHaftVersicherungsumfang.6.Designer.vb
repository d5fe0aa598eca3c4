Partial Class ucHaftVersicherungsumfang
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'intVertragsmaximierung
        '
        Me.intVertragsmaximierung.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intVertragsmaximierung.Name = "intVertragsmaximierung"
        Me.intVertragsmaximierung.NullByDisabled = True
        Me.intVertragsmaximierung.NumericFormat = "n0"
        Me.intVertragsmaximierung.Precision = 0
        Me.intVertragsmaximierung.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.intVertragsmaximierung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intVertragsmaximierung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intVertragsmaximierung.Properties.Appearance.Options.UseFont = True
        Me.intVertragsmaximierung.Properties.Appearance.Options.UseForeColor = True
        Me.intVertragsmaximierung.Properties.Appearance.Options.UseTextOptions = True
        Me.intVertragsmaximierung.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intVertragsmaximierung.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intVertragsmaximierung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intVertragsmaximierung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intVertragsmaximierung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intVertragsmaximierung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intVertragsmaximierung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intVertragsmaximierung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intVertragsmaximierung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intVertragsmaximierung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intVertragsmaximierung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intVertragsmaximierung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intVertragsmaximierung.Properties.AppearanceFocused.Options.UseFont = True
        Me.intVertragsmaximierung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intVertragsmaximierung.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.intVertragsmaximierung.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intVertragsmaximierung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intVertragsmaximierung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intVertragsmaximierung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intVertragsmaximierung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intVertragsmaximierung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intVertragsmaximierung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intVertragsmaximierung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intVertragsmaximierung.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.intVertragsmaximierung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intVertragsmaximierung.Properties.AutoHeight = False
        Me.intVertragsmaximierung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.intVertragsmaximierung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intVertragsmaximierung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intVertragsmaximierung.Properties.MaxLength = 2
        Me.intVertragsmaximierung.Round1000 = False
        Me.intVertragsmaximierung.ShowErrorMsg = True
        Me.intVertragsmaximierung.ShowZeroValue = False
        Me.intVertragsmaximierung.Size = New System.Drawing.Size(50, 25)
        Me.intVertragsmaximierung.TabIndex = 17
        '
        'lblVertragsmaximierung
        '
        Me.lblVertragsmaximierung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVertragsmaximierung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVertragsmaximierung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVertragsmaximierung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVertragsmaximierung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVertragsmaximierung.Location = New System.Drawing.Point(17, 229)
        Me.lblVertragsmaximierung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVertragsmaximierung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVertragsmaximierung.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVertragsmaximierung.Name = "lblVertragsmaximierung"
        Me.lblVertragsmaximierung.Size = New System.Drawing.Size(245, 16)
        Me.lblVertragsmaximierung.TabIndex = 16
        Me.lblVertragsmaximierung.Text = "Vertragsmaximierung"
        '
        'lblVSUPersonenschäden
        '
        Me.lblVSUPersonenschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVSUPersonenschäden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVSUPersonenschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVSUPersonenschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVSUPersonenschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVSUPersonenschäden.Location = New System.Drawing.Point(17, 101)
        Me.lblVSUPersonenschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVSUPersonenschäden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVSUPersonenschäden.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVSUPersonenschäden.Name = "lblVSUPersonenschäden"
        Me.lblVSUPersonenschäden.Size = New System.Drawing.Size(245, 16)
        Me.lblVSUPersonenschäden.TabIndex = 4
        Me.lblVSUPersonenschäden.Text = "Personenschäden"
        '
        'sufVSUPersonenschäden
        '
        Me.sufVSUPersonenschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVSUPersonenschäden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVSUPersonenschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVSUPersonenschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufVSUPersonenschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufVSUPersonenschäden.Location = New System.Drawing.Point(461, 99)
        Me.sufVSUPersonenschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVSUPersonenschäden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVSUPersonenschäden.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufVSUPersonenschäden.Name = "sufVSUPersonenschäden"
        Me.sufVSUPersonenschäden.Size = New System.Drawing.Size(8, 16)
        Me.sufVSUPersonenschäden.TabIndex = 6
        Me.sufVSUPersonenschäden.Text = "€"
        '
        'curPersonenmaximierung
        '
        Me.curPersonenmaximierung.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curPersonenmaximierung.EditValue = ""
        Me.curPersonenmaximierung.Enabled = False
        Me.curPersonenmaximierung.Fehlermeldung = Nothing
        Me.curPersonenmaximierung.HideValueByDisabling = False
        Me.curPersonenmaximierung.IsError = False
        Me.curPersonenmaximierung.IsPflichtfeld = False
        Me.curPersonenmaximierung.IsReadOnly = False
        Me.curPersonenmaximierung.KillValueByDisabling = True
        Me.curPersonenmaximierung.Location = New System.Drawing.Point(337, 127)
        Me.curPersonenmaximierung.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curPersonenmaximierung.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curPersonenmaximierung.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curPersonenmaximierung.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curPersonenmaximierung.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curPersonenmaximierung.Name = "curPersonenmaximierung"
        Me.curPersonenmaximierung.NullByDisabled = True
        Me.curPersonenmaximierung.NumericFormat = "n0"
        Me.curPersonenmaximierung.Precision = 0
        Me.curPersonenmaximierung.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.curPersonenmaximierung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curPersonenmaximierung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curPersonenmaximierung.Properties.Appearance.Options.UseFont = True
        Me.curPersonenmaximierung.Properties.Appearance.Options.UseForeColor = True
        Me.curPersonenmaximierung.Properties.Appearance.Options.UseTextOptions = True
        Me.curPersonenmaximierung.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curPersonenmaximierung.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curPersonenmaximierung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curPersonenmaximierung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curPersonenmaximierung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curPersonenmaximierung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curPersonenmaximierung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curPersonenmaximierung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curPersonenmaximierung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curPersonenmaximierung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curPersonenmaximierung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curPersonenmaximierung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curPersonenmaximierung.Properties.AppearanceFocused.Options.UseFont = True
        Me.curPersonenmaximierung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curPersonenmaximierung.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curPersonenmaximierung.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curPersonenmaximierung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curPersonenmaximierung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curPersonenmaximierung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curPersonenmaximierung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curPersonenmaximierung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curPersonenmaximierung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curPersonenmaximierung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curPersonenmaximierung.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curPersonenmaximierung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curPersonenmaximierung.Properties.AutoHeight = False
        Me.curPersonenmaximierung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curPersonenmaximierung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curPersonenmaximierung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curPersonenmaximierung.Properties.MaxLength = 12
        Me.curPersonenmaximierung.Round1000 = False
        Me.curPersonenmaximierung.ShowErrorMsg = True
        Me.curPersonenmaximierung.ShowZeroValue = False
        Me.curPersonenmaximierung.Size = New System.Drawing.Size(120, 25)
        Me.curPersonenmaximierung.TabIndex = 8
        '
        'sufVSUVermögensschäden
        '
        Me.sufVSUVermögensschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVSUVermögensschäden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVSUVermögensschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVSUVermögensschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufVSUVermögensschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufVSUVermögensschäden.Location = New System.Drawing.Point(461, 195)
        Me.sufVSUVermögensschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVSUVermögensschäden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVSUVermögensschäden.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufVSUVermögensschäden.Name = "sufVSUVermögensschäden"
        Me.sufVSUVermögensschäden.Size = New System.Drawing.Size(8, 16)
        Me.sufVSUVermögensschäden.TabIndex = 15
        Me.sufVSUVermögensschäden.Text = "€"
        '
        'sufPersonenmaximierung
        '
        Me.sufPersonenmaximierung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufPersonenmaximierung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufPersonenmaximierung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufPersonenmaximierung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufPersonenmaximierung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufPersonenmaximierung.Location = New System.Drawing.Point(461, 131)
        Me.sufPersonenmaximierung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufPersonenmaximierung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufPersonenmaximierung.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufPersonenmaximierung.Name = "sufPersonenmaximierung"
        Me.sufPersonenmaximierung.Size = New System.Drawing.Size(8, 16)
        Me.sufPersonenmaximierung.TabIndex = 9
        Me.sufPersonenmaximierung.Text = "€"
        '
        'sufVSUSachschäden
        '
        Me.sufVSUSachschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVSUSachschäden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVSUSachschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVSUSachschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufVSUSachschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufVSUSachschäden.Location = New System.Drawing.Point(461, 163)
        Me.sufVSUSachschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVSUSachschäden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVSUSachschäden.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufVSUSachschäden.Name = "sufVSUSachschäden"
        Me.sufVSUSachschäden.Size = New System.Drawing.Size(8, 16)
        Me.sufVSUSachschäden.TabIndex = 12
        Me.sufVSUSachschäden.Text = "€"
        '
        'lblPersonenmaximierung
        '
        Me.lblPersonenmaximierung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblPersonenmaximierung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPersonenmaximierung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPersonenmaximierung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblPersonenmaximierung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPersonenmaximierung.Location = New System.Drawing.Point(17, 133)
        Me.lblPersonenmaximierung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblPersonenmaximierung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPersonenmaximierung.Margin = New System.Windows.Forms.Padding(10, 18, 10, 8)
        Me.lblPersonenmaximierung.Name = "lblPersonenmaximierung"
        Me.lblPersonenmaximierung.Size = New System.Drawing.Size(245, 16)
        Me.lblPersonenmaximierung.TabIndex = 7
        Me.lblPersonenmaximierung.Text = "Personenmaximierung"
        '
        'curVSUVermögensschäden
        '
        Me.curVSUVermögensschäden.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUVermögensschäden.EditValue = ""
        Me.curVSUVermögensschäden.Fehlermeldung = Nothing
        Me.curVSUVermögensschäden.HideValueByDisabling = False
        Me.curVSUVermögensschäden.IsError = False
        Me.curVSUVermögensschäden.IsPflichtfeld = False
        Me.curVSUVermögensschäden.IsReadOnly = False
        Me.curVSUVermögensschäden.KillValueByDisabling = True
        Me.curVSUVermögensschäden.Location = New System.Drawing.Point(337, 191)
        Me.curVSUVermögensschäden.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curVSUVermögensschäden.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curVSUVermögensschäden.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUVermögensschäden.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curVSUVermögensschäden.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curVSUVermögensschäden.Name = "curVSUVermögensschäden"
        Me.curVSUVermögensschäden.NullByDisabled = True
        Me.curVSUVermögensschäden.NumericFormat = "n0"
        Me.curVSUVermögensschäden.Precision = 0
        Me.curVSUVermögensschäden.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.curVSUVermögensschäden.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUVermögensschäden.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curVSUVermögensschäden.Properties.Appearance.Options.UseFont = True
        Me.curVSUVermögensschäden.Properties.Appearance.Options.UseForeColor = True
        Me.curVSUVermögensschäden.Properties.Appearance.Options.UseTextOptions = True
        Me.curVSUVermögensschäden.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSUVermögensschäden.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.Options.UseFont = True
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUVermögensschäden.Properties.AutoHeight = False
        Me.curVSUVermögensschäden.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curVSUVermögensschäden.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curVSUVermögensschäden.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curVSUVermögensschäden.Properties.MaxLength = 12
        Me.curVSUVermögensschäden.Round1000 = False
        Me.curVSUVermögensschäden.ShowErrorMsg = True
        Me.curVSUVermögensschäden.ShowZeroValue = False
        Me.curVSUVermögensschäden.Size = New System.Drawing.Size(120, 25)
        Me.curVSUVermögensschäden.TabIndex = 14
        '
        'lblVSUVermögensschäden
        '
        Me.lblVSUVermögensschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVSUVermögensschäden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVSUVermögensschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVSUVermögensschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVSUVermögensschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVSUVermögensschäden.Location = New System.Drawing.Point(17, 197)
        Me.lblVSUVermögensschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVSUVermögensschäden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVSUVermögensschäden.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVSUVermögensschäden.Name = "lblVSUVermögensschäden"
        Me.lblVSUVermögensschäden.Size = New System.Drawing.Size(245, 16)
        Me.lblVSUVermögensschäden.TabIndex = 13
        Me.lblVSUVermögensschäden.Text = "Vermögensschäden"
        '
        'curVSUSachschäden
        '
        Me.curVSUSachschäden.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUSachschäden.EditValue = ""
        Me.curVSUSachschäden.Fehlermeldung = Nothing
        Me.curVSUSachschäden.HideValueByDisabling = False
        Me.curVSUSachschäden.IsError = False
        Me.curVSUSachschäden.IsPflichtfeld = False
        Me.curVSUSachschäden.IsReadOnly = False
        Me.curVSUSachschäden.KillValueByDisabling = True
        Me.curVSUSachschäden.Location = New System.Drawing.Point(337, 159)
        Me.curVSUSachschäden.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curVSUSachschäden.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curVSUSachschäden.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUSachschäden.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curVSUSachschäden.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curVSUSachschäden.Name = "curVSUSachschäden"
        Me.curVSUSachschäden.NullByDisabled = True
        Me.curVSUSachschäden.NumericFormat = "n0"
        Me.curVSUSachschäden.Precision = 0
        Me.curVSUSachschäden.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.curVSUSachschäden.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUSachschäden.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curVSUSachschäden.Properties.Appearance.Options.UseFont = True
        Me.curVSUSachschäden.Properties.Appearance.Options.UseForeColor = True
        Me.curVSUSachschäden.Properties.Appearance.Options.UseTextOptions = True
        Me.curVSUSachschäden.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSUSachschäden.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUSachschäden.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSUSachschäden.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUSachschäden.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curVSUSachschäden.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curVSUSachschäden.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curVSUSachschäden.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curVSUSachschäden.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curVSUSachschäden.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUSachschäden.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUSachschäden.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curVSUSachschäden.Properties.AppearanceFocused.Options.UseFont = True
        Me.curVSUSachschäden.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curVSUSachschäden.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curVSUSachschäden.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUSachschäden.Properties.AutoHeight = False
        Me.curVSUSachschäden.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curVSUSachschäden.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curVSUSachschäden.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curVSUSachschäden.Properties.MaxLength = 12
        Me.curVSUSachschäden.Round1000 = False
        Me.curVSUSachschäden.ShowErrorMsg = True
        Me.curVSUSachschäden.ShowZeroValue = False
        Me.curVSUSachschäden.Size = New System.Drawing.Size(120, 25)
        Me.curVSUSachschäden.TabIndex = 11
        '
        'ucHaftVersicherungsumfang
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp04Saison)
        Me.Controls.Add(Me.grp03AbweichendeBeitragsermittlung)
        Me.Controls.Add(Me.grp02Beitragsermittlung)
        Me.Controls.Add(Me.grp04Selbstbehalte)
        Me.Controls.Add(Me.grp01Versicherungsumfang)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objErrorProvider.SetIconAlignment(Me, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Name = "ucHaftVersicherungsumfang"
        Me.Size = New System.Drawing.Size(944, 888)
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04Saison, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04Saison.ResumeLayout(False)
        Me.grp04Saison.PerformLayout()
        CType(Me.info04Saison, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaisonbetrieb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03AbweichendeBeitragsermittlung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03AbweichendeBeitragsermittlung.ResumeLayout(False)
        Me.grp03AbweichendeBeitragsermittlung.PerformLayout()
        CType(Me.curBeitragAlternativ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMinBeitragAlternativ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWagnisAlternativ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curWagnisAlternativ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBezugsgröße.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02Beitragsermittlung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02Beitragsermittlung.ResumeLayout(False)
        Me.grp02Beitragsermittlung.PerformLayout()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info02Beitragsermittlung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intAnzFilialen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMitversicherungFilialen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitrag2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMinBeitrag2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRisiko2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitrag1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMinBeitrag1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRisiko1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curRisikosumme2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curRisikosumme1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04Selbstbehalte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04Selbstbehalte.ResumeLayout(False)
        Me.grp04Selbstbehalte.PerformLayout()
        CType(Me.cmbSachschadenSB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSachschadenRabattsatz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01Versicherungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01Versicherungsumfang.ResumeLayout(False)
        Me.grp01Versicherungsumfang.PerformLayout()
        CType(Me.info01Versicherungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbVersicherungssumme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPauschal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSUPersonenschäden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intVertragsmaximierung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curPersonenmaximierung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSUVermögensschäden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSUSachschäden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class

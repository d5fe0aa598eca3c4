Partial Class panelGebäudeGlas
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'GenLabelEUR22
        '
        Me.GenLabelEUR22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR22.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR22.Name = "GenLabelEUR22"
        Me.GenLabelEUR22.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR22.TabIndex = 60
        Me.GenLabelEUR22.Text = "€"
        '
        'GenLabelEUR21
        '
        Me.GenLabelEUR21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR21.Location = New System.Drawing.Point(877, 98)
        Me.GenLabelEUR21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR21.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR21.Name = "GenLabelEUR21"
        Me.GenLabelEUR21.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR21.TabIndex = 59
        Me.GenLabelEUR21.Text = "€"
        '
        'GenLabelEUR20
        '
        Me.GenLabelEUR20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR20.Location = New System.Drawing.Point(877, 66)
        Me.GenLabelEUR20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR20.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR20.Name = "GenLabelEUR20"
        Me.GenLabelEUR20.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR20.TabIndex = 58
        Me.GenLabelEUR20.Text = "€"
        '
        'GenLabelEUR14
        '
        Me.GenLabelEUR14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR14.Location = New System.Drawing.Point(634, 162)
        Me.GenLabelEUR14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR14.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR14.Name = "GenLabelEUR14"
        Me.GenLabelEUR14.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR14.TabIndex = 52
        Me.GenLabelEUR14.Text = "€"
        '
        'GenLabelEUR13
        '
        Me.GenLabelEUR13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR13.Location = New System.Drawing.Point(634, 130)
        Me.GenLabelEUR13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR13.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR13.Name = "GenLabelEUR13"
        Me.GenLabelEUR13.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR13.TabIndex = 51
        Me.GenLabelEUR13.Text = "€"
        '
        'GenLabelEUR12
        '
        Me.GenLabelEUR12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR12.Location = New System.Drawing.Point(634, 98)
        Me.GenLabelEUR12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR12.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR12.Name = "GenLabelEUR12"
        Me.GenLabelEUR12.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR12.TabIndex = 50
        Me.GenLabelEUR12.Text = "€"
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR11.Location = New System.Drawing.Point(634, 66)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR11.TabIndex = 49
        Me.GenLabelEUR11.Text = "€"
        '
        'lblGlasEinschlussGrenze
        '
        Me.lblGlasEinschlussGrenze.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasEinschlussGrenze.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasEinschlussGrenze.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasEinschlussGrenze.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasEinschlussGrenze.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasEinschlussGrenze.Location = New System.Drawing.Point(550, 37)
        Me.lblGlasEinschlussGrenze.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasEinschlussGrenze.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasEinschlussGrenze.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasEinschlussGrenze.Name = "lblGlasEinschlussGrenze"
        Me.lblGlasEinschlussGrenze.Size = New System.Drawing.Size(103, 16)
        Me.lblGlasEinschlussGrenze.TabIndex = 2
        Me.lblGlasEinschlussGrenze.Text = "Erhöhung VSe um"
        '
        'lblGlasEinschlussBeitrag
        '
        Me.lblGlasEinschlussBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasEinschlussBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasEinschlussBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasEinschlussBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasEinschlussBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasEinschlussBeitrag.Location = New System.Drawing.Point(793, 37)
        Me.lblGlasEinschlussBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasEinschlussBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasEinschlussBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasEinschlussBeitrag.Name = "lblGlasEinschlussBeitrag"
        Me.lblGlasEinschlussBeitrag.Size = New System.Drawing.Size(45, 14)
        Me.lblGlasEinschlussBeitrag.TabIndex = 7
        Me.lblGlasEinschlussBeitrag.Text = "Beitrag"
        '
        'lblGlasEinschlussBS
        '
        Me.lblGlasEinschlussBS.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasEinschlussBS.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasEinschlussBS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasEinschlussBS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasEinschlussBS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasEinschlussBS.Location = New System.Drawing.Point(675, 37)
        Me.lblGlasEinschlussBS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasEinschlussBS.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasEinschlussBS.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasEinschlussBS.Name = "lblGlasEinschlussBS"
        Me.lblGlasEinschlussBS.Size = New System.Drawing.Size(79, 14)
        Me.lblGlasEinschlussBS.TabIndex = 4
        Me.lblGlasEinschlussBS.Text = "Beitragssatz"
        '
        'curErhoehung1
        '
        Me.curErhoehung1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehung1.EditValue = ""
        Me.curErhoehung1.Enabled = False
        Me.curErhoehung1.Fehlermeldung = Nothing
        Me.curErhoehung1.HideValueByDisabling = True
        Me.curErhoehung1.IsError = False
        Me.curErhoehung1.IsPflichtfeld = False
        Me.curErhoehung1.IsReadOnly = False
        Me.curErhoehung1.KillValueByDisabling = False
        Me.curErhoehung1.Location = New System.Drawing.Point(550, 61)
        Me.curErhoehung1.Margin = New System.Windows.Forms.Padding(4)
        Me.curErhoehung1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curErhoehung1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehung1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curErhoehung1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curErhoehung1.Name = "curErhoehung1"
        Me.curErhoehung1.NullByDisabled = True
        Me.curErhoehung1.NumericFormat = "n0"
        Me.curErhoehung1.Precision = 0
        Me.curErhoehung1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curErhoehung1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung1.Properties.Appearance.Options.UseFont = True
        Me.curErhoehung1.Properties.Appearance.Options.UseForeColor = True
        Me.curErhoehung1.Properties.Appearance.Options.UseTextOptions = True
        Me.curErhoehung1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curErhoehung1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curErhoehung1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curErhoehung1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curErhoehung1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curErhoehung1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curErhoehung1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehung1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curErhoehung1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curErhoehung1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curErhoehung1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curErhoehung1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curErhoehung1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curErhoehung1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curErhoehung1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curErhoehung1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehung1.Properties.AutoHeight = False
        Me.curErhoehung1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curErhoehung1.Properties.DisplayFormat.FormatString = "c2"
        Me.curErhoehung1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehung1.Properties.EditFormat.FormatString = "c2"
        Me.curErhoehung1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehung1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curErhoehung1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curErhoehung1.Round1000 = False
        Me.curErhoehung1.ShowErrorMsg = True
        Me.curErhoehung1.ShowZeroValue = False
        Me.curErhoehung1.Size = New System.Drawing.Size(80, 25)
        Me.curErhoehung1.TabIndex = 3
        Me.curErhoehung1.Tag = "Save"
        '
        'curEinschluss1
        '
        Me.curEinschluss1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschluss1.EditValue = ""
        Me.curEinschluss1.Fehlermeldung = Nothing
        Me.curEinschluss1.HideValueByDisabling = False
        Me.curEinschluss1.IsError = False
        Me.curEinschluss1.IsPflichtfeld = False
        Me.curEinschluss1.IsReadOnly = True
        Me.curEinschluss1.KillValueByDisabling = True
        Me.curEinschluss1.Location = New System.Drawing.Point(793, 61)
        Me.curEinschluss1.Margin = New System.Windows.Forms.Padding(4)
        Me.curEinschluss1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curEinschluss1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschluss1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curEinschluss1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curEinschluss1.Name = "curEinschluss1"
        Me.curEinschluss1.NullByDisabled = True
        Me.curEinschluss1.NumericFormat = "n2"
        Me.curEinschluss1.Precision = 2
        Me.curEinschluss1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curEinschluss1.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curEinschluss1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss1.Properties.Appearance.Options.UseBackColor = True
        Me.curEinschluss1.Properties.Appearance.Options.UseFont = True
        Me.curEinschluss1.Properties.Appearance.Options.UseForeColor = True
        Me.curEinschluss1.Properties.Appearance.Options.UseTextOptions = True
        Me.curEinschluss1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschluss1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curEinschluss1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curEinschluss1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curEinschluss1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curEinschluss1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curEinschluss1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschluss1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curEinschluss1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curEinschluss1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curEinschluss1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curEinschluss1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curEinschluss1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curEinschluss1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curEinschluss1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschluss1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschluss1.Properties.AutoHeight = False
        Me.curEinschluss1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curEinschluss1.Properties.DisplayFormat.FormatString = "c2"
        Me.curEinschluss1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschluss1.Properties.EditFormat.FormatString = "c2"
        Me.curEinschluss1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschluss1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curEinschluss1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curEinschluss1.Properties.ReadOnly = True
        Me.curEinschluss1.Round1000 = False
        Me.curEinschluss1.ShowErrorMsg = True
        Me.curEinschluss1.ShowZeroValue = False
        Me.curEinschluss1.Size = New System.Drawing.Size(80, 25)
        Me.curEinschluss1.TabIndex = 8
        Me.curEinschluss1.TabStop = False
        '
        'bsEinschluss1
        '
        Me.bsEinschluss1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschluss1.EditValue = ""
        Me.bsEinschluss1.Fehlermeldung = Nothing
        Me.bsEinschluss1.HideValueByDisabling = False
        Me.bsEinschluss1.IsError = False
        Me.bsEinschluss1.IsPflichtfeld = False
        Me.bsEinschluss1.IsReadOnly = True
        Me.bsEinschluss1.KillValueByDisabling = True
        Me.bsEinschluss1.Location = New System.Drawing.Point(675, 61)
        Me.bsEinschluss1.Margin = New System.Windows.Forms.Padding(4)
        Me.bsEinschluss1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsEinschluss1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschluss1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsEinschluss1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsEinschluss1.Name = "bsEinschluss1"
        Me.bsEinschluss1.NullByDisabled = True
        Me.bsEinschluss1.NumericFormat = "n2"
        Me.bsEinschluss1.Precision = 2
        Me.bsEinschluss1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsEinschluss1.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsEinschluss1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss1.Properties.Appearance.Options.UseBackColor = True
        Me.bsEinschluss1.Properties.Appearance.Options.UseFont = True
        Me.bsEinschluss1.Properties.Appearance.Options.UseForeColor = True
        Me.bsEinschluss1.Properties.Appearance.Options.UseTextOptions = True
        Me.bsEinschluss1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschluss1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsEinschluss1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsEinschluss1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsEinschluss1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsEinschluss1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsEinschluss1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschluss1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss1.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsEinschluss1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsEinschluss1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsEinschluss1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsEinschluss1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsEinschluss1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsEinschluss1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsEinschluss1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschluss1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschluss1.Properties.AutoHeight = False
        Me.bsEinschluss1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsEinschluss1.Properties.DisplayFormat.FormatString = "c2"
        Me.bsEinschluss1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschluss1.Properties.EditFormat.FormatString = "c2"
        Me.bsEinschluss1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschluss1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsEinschluss1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsEinschluss1.Properties.ReadOnly = True
        Me.bsEinschluss1.Round1000 = False
        Me.bsEinschluss1.ShowErrorMsg = True
        Me.bsEinschluss1.ShowZeroValue = False
        Me.bsEinschluss1.Size = New System.Drawing.Size(80, 25)
        Me.bsEinschluss1.TabIndex = 5
        Me.bsEinschluss1.TabStop = False
        '
        'curErhoehung2
        '
        Me.curErhoehung2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehung2.EditValue = ""
        Me.curErhoehung2.Enabled = False
        Me.curErhoehung2.Fehlermeldung = Nothing
        Me.curErhoehung2.HideValueByDisabling = True
        Me.curErhoehung2.IsError = False
        Me.curErhoehung2.IsPflichtfeld = False
        Me.curErhoehung2.IsReadOnly = False
        Me.curErhoehung2.KillValueByDisabling = False
        Me.curErhoehung2.Location = New System.Drawing.Point(550, 93)
        Me.curErhoehung2.Margin = New System.Windows.Forms.Padding(4)
        Me.curErhoehung2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curErhoehung2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehung2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curErhoehung2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curErhoehung2.Name = "curErhoehung2"
        Me.curErhoehung2.NullByDisabled = True
        Me.curErhoehung2.NumericFormat = "n0"
        Me.curErhoehung2.Precision = 0
        Me.curErhoehung2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curErhoehung2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung2.Properties.Appearance.Options.UseFont = True
        Me.curErhoehung2.Properties.Appearance.Options.UseForeColor = True
        Me.curErhoehung2.Properties.Appearance.Options.UseTextOptions = True
        Me.curErhoehung2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curErhoehung2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curErhoehung2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curErhoehung2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curErhoehung2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curErhoehung2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curErhoehung2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehung2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curErhoehung2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curErhoehung2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curErhoehung2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curErhoehung2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curErhoehung2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curErhoehung2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curErhoehung2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curErhoehung2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehung2.Properties.AutoHeight = False
        Me.curErhoehung2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curErhoehung2.Properties.DisplayFormat.FormatString = "c2"
        Me.curErhoehung2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehung2.Properties.EditFormat.FormatString = "c2"
        Me.curErhoehung2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehung2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curErhoehung2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curErhoehung2.Round1000 = False
        Me.curErhoehung2.ShowErrorMsg = True
        Me.curErhoehung2.ShowZeroValue = False
        Me.curErhoehung2.Size = New System.Drawing.Size(80, 25)
        Me.curErhoehung2.TabIndex = 10
        Me.curErhoehung2.Tag = "Save"
        '
        'unitEinschluss1
        '
        Me.unitEinschluss1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitEinschluss1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitEinschluss1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitEinschluss1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitEinschluss1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitEinschluss1.Location = New System.Drawing.Point(759, 66)
        Me.unitEinschluss1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitEinschluss1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitEinschluss1.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitEinschluss1.Name = "unitEinschluss1"
        Me.unitEinschluss1.Size = New System.Drawing.Size(13, 14)
        Me.unitEinschluss1.TabIndex = 6
        Me.unitEinschluss1.Text = "%"
        '
        'curEinschluss2
        '
        Me.curEinschluss2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschluss2.EditValue = ""
        Me.curEinschluss2.Fehlermeldung = Nothing
        Me.curEinschluss2.HideValueByDisabling = False
        Me.curEinschluss2.IsError = False
        Me.curEinschluss2.IsPflichtfeld = False
        Me.curEinschluss2.IsReadOnly = True
        Me.curEinschluss2.KillValueByDisabling = True
        Me.curEinschluss2.Location = New System.Drawing.Point(793, 93)
        Me.curEinschluss2.Margin = New System.Windows.Forms.Padding(4)
        Me.curEinschluss2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curEinschluss2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschluss2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curEinschluss2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curEinschluss2.Name = "curEinschluss2"
        Me.curEinschluss2.NullByDisabled = True
        Me.curEinschluss2.NumericFormat = "n2"
        Me.curEinschluss2.Precision = 2
        Me.curEinschluss2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curEinschluss2.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curEinschluss2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss2.Properties.Appearance.Options.UseBackColor = True
        Me.curEinschluss2.Properties.Appearance.Options.UseFont = True
        Me.curEinschluss2.Properties.Appearance.Options.UseForeColor = True
        Me.curEinschluss2.Properties.Appearance.Options.UseTextOptions = True
        Me.curEinschluss2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschluss2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curEinschluss2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curEinschluss2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curEinschluss2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curEinschluss2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curEinschluss2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschluss2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curEinschluss2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curEinschluss2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curEinschluss2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curEinschluss2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curEinschluss2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curEinschluss2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curEinschluss2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschluss2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschluss2.Properties.AutoHeight = False
        Me.curEinschluss2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curEinschluss2.Properties.DisplayFormat.FormatString = "c2"
        Me.curEinschluss2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschluss2.Properties.EditFormat.FormatString = "c2"
        Me.curEinschluss2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschluss2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curEinschluss2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curEinschluss2.Properties.ReadOnly = True
        Me.curEinschluss2.Round1000 = False
        Me.curEinschluss2.ShowErrorMsg = True
        Me.curEinschluss2.ShowZeroValue = False
        Me.curEinschluss2.Size = New System.Drawing.Size(80, 25)
        Me.curEinschluss2.TabIndex = 13
        Me.curEinschluss2.TabStop = False
        '
        'bsEinschluss2
        '
        Me.bsEinschluss2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschluss2.EditValue = ""
        Me.bsEinschluss2.Fehlermeldung = Nothing
        Me.bsEinschluss2.HideValueByDisabling = False
        Me.bsEinschluss2.IsError = False
        Me.bsEinschluss2.IsPflichtfeld = False
        Me.bsEinschluss2.IsReadOnly = True
        Me.bsEinschluss2.KillValueByDisabling = True
        Me.bsEinschluss2.Location = New System.Drawing.Point(675, 93)
        Me.bsEinschluss2.Margin = New System.Windows.Forms.Padding(4)
        Me.bsEinschluss2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsEinschluss2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschluss2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsEinschluss2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsEinschluss2.Name = "bsEinschluss2"
        Me.bsEinschluss2.NullByDisabled = True
        Me.bsEinschluss2.NumericFormat = "n2"
        Me.bsEinschluss2.Precision = 2
        Me.bsEinschluss2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsEinschluss2.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsEinschluss2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss2.Properties.Appearance.Options.UseBackColor = True
        Me.bsEinschluss2.Properties.Appearance.Options.UseFont = True
        Me.bsEinschluss2.Properties.Appearance.Options.UseForeColor = True
    End Sub

End Class

Partial Class ucHaftVersicherungsumfang
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'sufMinBeitragAlternativ
        '
        Me.sufMinBeitragAlternativ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufMinBeitragAlternativ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufMinBeitragAlternativ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sufMinBeitragAlternativ.Location = New System.Drawing.Point(461, 131)
        Me.sufMinBeitragAlternativ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufMinBeitragAlternativ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufMinBeitragAlternativ.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufMinBeitragAlternativ.Name = "sufMinBeitragAlternativ"
        Me.sufMinBeitragAlternativ.Size = New System.Drawing.Size(8, 16)
        Me.sufMinBeitragAlternativ.TabIndex = 10
        Me.sufMinBeitragAlternativ.Text = "€"
        '
        'sufBSWagnisAlternativ
        '
        Me.sufBSWagnisAlternativ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufBSWagnisAlternativ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufBSWagnisAlternativ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufBSWagnisAlternativ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufBSWagnisAlternativ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sufBSWagnisAlternativ.Location = New System.Drawing.Point(461, 99)
        Me.sufBSWagnisAlternativ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufBSWagnisAlternativ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufBSWagnisAlternativ.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufBSWagnisAlternativ.Name = "sufBSWagnisAlternativ"
        Me.sufBSWagnisAlternativ.Size = New System.Drawing.Size(20, 16)
        Me.sufBSWagnisAlternativ.TabIndex = 7
        Me.sufBSWagnisAlternativ.Text = "‰"
        '
        'curMinBeitragAlternativ
        '
        Me.curMinBeitragAlternativ.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curMinBeitragAlternativ.EditValue = ""
        Me.curMinBeitragAlternativ.Fehlermeldung = Nothing
        Me.curMinBeitragAlternativ.HideValueByDisabling = False
        Me.curMinBeitragAlternativ.IsError = False
        Me.curMinBeitragAlternativ.IsPflichtfeld = False
        Me.curMinBeitragAlternativ.IsReadOnly = False
        Me.curMinBeitragAlternativ.KillValueByDisabling = True
        Me.curMinBeitragAlternativ.Location = New System.Drawing.Point(337, 127)
        Me.curMinBeitragAlternativ.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curMinBeitragAlternativ.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curMinBeitragAlternativ.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curMinBeitragAlternativ.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curMinBeitragAlternativ.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curMinBeitragAlternativ.Name = "curMinBeitragAlternativ"
        Me.curMinBeitragAlternativ.NullByDisabled = True
        Me.curMinBeitragAlternativ.NumericFormat = "n2"
        Me.curMinBeitragAlternativ.Precision = 2
        Me.curMinBeitragAlternativ.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curMinBeitragAlternativ.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitragAlternativ.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitragAlternativ.Properties.Appearance.Options.UseFont = True
        Me.curMinBeitragAlternativ.Properties.Appearance.Options.UseForeColor = True
        Me.curMinBeitragAlternativ.Properties.Appearance.Options.UseTextOptions = True
        Me.curMinBeitragAlternativ.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curMinBeitragAlternativ.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curMinBeitragAlternativ.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curMinBeitragAlternativ.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitragAlternativ.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitragAlternativ.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curMinBeitragAlternativ.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curMinBeitragAlternativ.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curMinBeitragAlternativ.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curMinBeitragAlternativ.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curMinBeitragAlternativ.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitragAlternativ.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitragAlternativ.Properties.AppearanceFocused.Options.UseFont = True
        Me.curMinBeitragAlternativ.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curMinBeitragAlternativ.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curMinBeitragAlternativ.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curMinBeitragAlternativ.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curMinBeitragAlternativ.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitragAlternativ.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitragAlternativ.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curMinBeitragAlternativ.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curMinBeitragAlternativ.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curMinBeitragAlternativ.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curMinBeitragAlternativ.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.curMinBeitragAlternativ.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curMinBeitragAlternativ.Properties.AutoHeight = False
        Me.curMinBeitragAlternativ.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curMinBeitragAlternativ.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curMinBeitragAlternativ.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curMinBeitragAlternativ.Properties.MaxLength = 12
        Me.curMinBeitragAlternativ.Round1000 = False
        Me.curMinBeitragAlternativ.ShowErrorMsg = True
        Me.curMinBeitragAlternativ.ShowZeroValue = False
        Me.curMinBeitragAlternativ.Size = New System.Drawing.Size(120, 25)
        Me.curMinBeitragAlternativ.TabIndex = 9
        '
        'lblMinBeitragAlternativ
        '
        Me.lblMinBeitragAlternativ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblMinBeitragAlternativ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblMinBeitragAlternativ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblMinBeitragAlternativ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblMinBeitragAlternativ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMinBeitragAlternativ.Location = New System.Drawing.Point(17, 133)
        Me.lblMinBeitragAlternativ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblMinBeitragAlternativ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMinBeitragAlternativ.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblMinBeitragAlternativ.Name = "lblMinBeitragAlternativ"
        Me.lblMinBeitragAlternativ.Size = New System.Drawing.Size(245, 16)
        Me.lblMinBeitragAlternativ.TabIndex = 8
        Me.lblMinBeitragAlternativ.Text = "Mindestbeitrag"
        '
        'bsWagnisAlternativ
        '
        Me.bsWagnisAlternativ.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsWagnisAlternativ.EditValue = ""
        Me.bsWagnisAlternativ.Fehlermeldung = Nothing
        Me.bsWagnisAlternativ.HideValueByDisabling = False
        Me.bsWagnisAlternativ.IsError = False
        Me.bsWagnisAlternativ.IsPflichtfeld = False
        Me.bsWagnisAlternativ.IsReadOnly = False
        Me.bsWagnisAlternativ.KillValueByDisabling = True
        Me.bsWagnisAlternativ.Location = New System.Drawing.Point(337, 95)
        Me.bsWagnisAlternativ.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.bsWagnisAlternativ.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsWagnisAlternativ.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsWagnisAlternativ.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsWagnisAlternativ.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsWagnisAlternativ.Name = "bsWagnisAlternativ"
        Me.bsWagnisAlternativ.NullByDisabled = True
        Me.bsWagnisAlternativ.NumericFormat = "n3"
        Me.bsWagnisAlternativ.Precision = 3
        Me.bsWagnisAlternativ.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsWagnisAlternativ.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsWagnisAlternativ.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsWagnisAlternativ.Properties.Appearance.Options.UseFont = True
        Me.bsWagnisAlternativ.Properties.Appearance.Options.UseForeColor = True
        Me.bsWagnisAlternativ.Properties.Appearance.Options.UseTextOptions = True
        Me.bsWagnisAlternativ.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsWagnisAlternativ.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.bsWagnisAlternativ.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsWagnisAlternativ.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsWagnisAlternativ.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsWagnisAlternativ.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsWagnisAlternativ.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsWagnisAlternativ.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsWagnisAlternativ.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsWagnisAlternativ.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.bsWagnisAlternativ.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsWagnisAlternativ.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsWagnisAlternativ.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsWagnisAlternativ.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsWagnisAlternativ.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.bsWagnisAlternativ.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.bsWagnisAlternativ.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsWagnisAlternativ.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsWagnisAlternativ.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsWagnisAlternativ.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsWagnisAlternativ.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsWagnisAlternativ.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsWagnisAlternativ.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsWagnisAlternativ.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.bsWagnisAlternativ.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.bsWagnisAlternativ.Properties.AutoHeight = False
        Me.bsWagnisAlternativ.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsWagnisAlternativ.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsWagnisAlternativ.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsWagnisAlternativ.Properties.MaxLength = 12
        Me.bsWagnisAlternativ.Round1000 = False
        Me.bsWagnisAlternativ.ShowErrorMsg = True
        Me.bsWagnisAlternativ.ShowZeroValue = False
        Me.bsWagnisAlternativ.Size = New System.Drawing.Size(120, 25)
        Me.bsWagnisAlternativ.TabIndex = 6
        '
        'lblBSWagnisAlternativ
        '
        Me.lblBSWagnisAlternativ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBSWagnisAlternativ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBSWagnisAlternativ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBSWagnisAlternativ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBSWagnisAlternativ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBSWagnisAlternativ.Location = New System.Drawing.Point(17, 101)
        Me.lblBSWagnisAlternativ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBSWagnisAlternativ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBSWagnisAlternativ.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBSWagnisAlternativ.Name = "lblBSWagnisAlternativ"
        Me.lblBSWagnisAlternativ.Size = New System.Drawing.Size(245, 16)
        Me.lblBSWagnisAlternativ.TabIndex = 5
        Me.lblBSWagnisAlternativ.Text = "Beitragssatz"
        '
        'sufWagnisAlternativ
        '
        Me.sufWagnisAlternativ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufWagnisAlternativ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufWagnisAlternativ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufWagnisAlternativ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufWagnisAlternativ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sufWagnisAlternativ.Location = New System.Drawing.Point(461, 69)
        Me.sufWagnisAlternativ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufWagnisAlternativ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufWagnisAlternativ.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufWagnisAlternativ.Name = "sufWagnisAlternativ"
        Me.sufWagnisAlternativ.Size = New System.Drawing.Size(43, 14)
        Me.sufWagnisAlternativ.TabIndex = 4
        Me.sufWagnisAlternativ.Text = "Einheit"
        '
        'curWagnisAlternativ
        '
        Me.curWagnisAlternativ.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curWagnisAlternativ.EditValue = ""
        Me.curWagnisAlternativ.Fehlermeldung = Nothing
        Me.curWagnisAlternativ.HideValueByDisabling = False
        Me.curWagnisAlternativ.IsError = False
        Me.curWagnisAlternativ.IsPflichtfeld = False
        Me.curWagnisAlternativ.IsReadOnly = False
        Me.curWagnisAlternativ.KillValueByDisabling = True
        Me.curWagnisAlternativ.Location = New System.Drawing.Point(337, 63)
        Me.curWagnisAlternativ.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curWagnisAlternativ.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curWagnisAlternativ.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curWagnisAlternativ.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curWagnisAlternativ.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curWagnisAlternativ.Name = "curWagnisAlternativ"
        Me.curWagnisAlternativ.NullByDisabled = True
        Me.curWagnisAlternativ.NumericFormat = "n0"
        Me.curWagnisAlternativ.Precision = 0
        Me.curWagnisAlternativ.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curWagnisAlternativ.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curWagnisAlternativ.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curWagnisAlternativ.Properties.Appearance.Options.UseFont = True
        Me.curWagnisAlternativ.Properties.Appearance.Options.UseForeColor = True
        Me.curWagnisAlternativ.Properties.Appearance.Options.UseTextOptions = True
        Me.curWagnisAlternativ.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curWagnisAlternativ.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curWagnisAlternativ.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curWagnisAlternativ.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curWagnisAlternativ.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curWagnisAlternativ.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curWagnisAlternativ.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curWagnisAlternativ.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curWagnisAlternativ.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curWagnisAlternativ.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curWagnisAlternativ.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curWagnisAlternativ.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curWagnisAlternativ.Properties.AppearanceFocused.Options.UseFont = True
        Me.curWagnisAlternativ.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curWagnisAlternativ.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curWagnisAlternativ.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curWagnisAlternativ.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curWagnisAlternativ.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curWagnisAlternativ.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curWagnisAlternativ.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curWagnisAlternativ.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curWagnisAlternativ.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curWagnisAlternativ.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curWagnisAlternativ.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.curWagnisAlternativ.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curWagnisAlternativ.Properties.AutoHeight = False
        Me.curWagnisAlternativ.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curWagnisAlternativ.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curWagnisAlternativ.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curWagnisAlternativ.Properties.MaxLength = 12
        Me.curWagnisAlternativ.Round1000 = False
        Me.curWagnisAlternativ.ShowErrorMsg = True
        Me.curWagnisAlternativ.ShowZeroValue = False
        Me.curWagnisAlternativ.Size = New System.Drawing.Size(120, 25)
        Me.curWagnisAlternativ.TabIndex = 3
        '
        'lblWagnisAlternativ
        '
        Me.lblWagnisAlternativ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblWagnisAlternativ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblWagnisAlternativ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblWagnisAlternativ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblWagnisAlternativ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblWagnisAlternativ.Location = New System.Drawing.Point(17, 69)
        Me.lblWagnisAlternativ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblWagnisAlternativ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblWagnisAlternativ.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblWagnisAlternativ.Name = "lblWagnisAlternativ"
        Me.lblWagnisAlternativ.Size = New System.Drawing.Size(245, 16)
        Me.lblWagnisAlternativ.TabIndex = 2
        Me.lblWagnisAlternativ.Text = "Wagnismenge"
        '
        'cmbBezugsgröße
        '
        Me.cmbBezugsgröße.EditValue = ""
        Me.cmbBezugsgröße.Fehlermeldung = Nothing
        Me.cmbBezugsgröße.IsError = False
        Me.cmbBezugsgröße.IsPflichtfeld = False
        Me.cmbBezugsgröße.IsReadOnly = False
        Me.cmbBezugsgröße.Location = New System.Drawing.Point(337, 31)
        Me.cmbBezugsgröße.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbBezugsgröße.Name = "cmbBezugsgröße"
        Me.cmbBezugsgröße.OnlyListentries = True
        Me.cmbBezugsgröße.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBezugsgröße.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbBezugsgröße.Properties.Appearance.Options.UseFont = True
        Me.cmbBezugsgröße.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBezugsgröße.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbBezugsgröße.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBezugsgröße.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbBezugsgröße.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBezugsgröße.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBezugsgröße.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbBezugsgröße.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbBezugsgröße.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBezugsgröße.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbBezugsgröße.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBezugsgröße.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBezugsgröße.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbBezugsgröße.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBezugsgröße.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbBezugsgröße.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbBezugsgröße.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbBezugsgröße.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbBezugsgröße.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBezugsgröße.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbBezugsgröße.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBezugsgröße.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbBezugsgröße.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbBezugsgröße.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbBezugsgröße.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbBezugsgröße.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbBezugsgröße.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBezugsgröße.Properties.AutoHeight = False
        Me.cmbBezugsgröße.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbBezugsgröße.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBezugsgröße.Properties.Items.AddRange(New Object() {"Jahresnettoumsatz", "Bruttojahreslohn-/-gehaltssumme", "Anzahl Personen", "Bruttojahresmietwert", "Anzahl Anlagen", "Anzahl Apparate", "Anzahl Bahnen", "Anzahl Besucher", "Anzahl Betten", "Anzahl Bienenvölker", "Anzahl Boote", "Anzahl Bretter", "Anzahl Hunde", "Anzahl Jagdscheine", "Anzahl Kehrbezirke", "Anzahl Lehrer", "Anzahl Maschinen", "Anzahl Mitglieder", "Anzahl Plätze", "Anzahl Schüler", "Anzahl Kinder", "Anzahl Stammhunde", "Anzahl Standplätze", "Anzahl Teilnehmer", "Anzahl Teilnehmer und Besucher", "Anzahl Tiere", "Anzahl Wagnisse", "Anzahl Waschplätze", "Anzahl Wannen / Baderäume", "Anzahl Wohnungen", "Anzahl Zählwerke", "Anzahl Zelte", "Bausumme", "Betriebsfläche", "Grundstücksfläche (BS pro qm)", "Grundstücksfläche (BS pro 100qm)", "Frontlänge", "Grundfläche"})
        Me.cmbBezugsgröße.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbBezugsgröße.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbBezugsgröße.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbBezugsgröße.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbBezugsgröße.ShowErrorMsg = True
        Me.cmbBezugsgröße.Size = New System.Drawing.Size(375, 25)
        Me.cmbBezugsgröße.TabIndex = 1
        '
        'lblBezugsgröße
        '
        Me.lblBezugsgröße.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBezugsgröße.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBezugsgröße.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBezugsgröße.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBezugsgröße.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBezugsgröße.Location = New System.Drawing.Point(17, 37)
        Me.lblBezugsgröße.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBezugsgröße.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBezugsgröße.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBezugsgröße.Name = "lblBezugsgröße"
        Me.lblBezugsgröße.Size = New System.Drawing.Size(245, 16)
        Me.lblBezugsgröße.TabIndex = 0
        Me.lblBezugsgröße.Text = "Bezugsgröße Wagnis"
        '
        'grp02Beitragsermittlung
        '
        Me.grp02Beitragsermittlung.AktivesPanel = True
        Me.grp02Beitragsermittlung.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp02Beitragsermittlung.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp02Beitragsermittlung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grp02Beitragsermittlung.Appearance.Options.UseBackColor = True
        Me.grp02Beitragsermittlung.Appearance.Options.UseBorderColor = True
        Me.grp02Beitragsermittlung.Appearance.Options.UseFont = True
        Me.grp02Beitragsermittlung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grp02Beitragsermittlung.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp02Beitragsermittlung.AppearanceCaption.Options.UseFont = True
        Me.grp02Beitragsermittlung.AppearanceCaption.Options.UseForeColor = True
        Me.grp02Beitragsermittlung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02Beitragsermittlung.Controls.Add(Me.sufRisikozuschlag)
        Me.grp02Beitragsermittlung.Controls.Add(Me.perRisikozuschlag)
        Me.grp02Beitragsermittlung.Controls.Add(Me.chkRisikozuschlag)
        Me.grp02Beitragsermittlung.Controls.Add(Me.info02Beitragsermittlung)
        Me.grp02Beitragsermittlung.Controls.Add(Me.suffixSondernachlass)
        Me.grp02Beitragsermittlung.Controls.Add(Me.perSondernachlass)
        Me.grp02Beitragsermittlung.Controls.Add(Me.chkSondernachlass)
        Me.grp02Beitragsermittlung.Controls.Add(Me.intAnzFilialen)
        Me.grp02Beitragsermittlung.Controls.Add(Me.lblAnzFilialen)
        Me.grp02Beitragsermittlung.Controls.Add(Me.sufBeitrag2)
        Me.grp02Beitragsermittlung.Controls.Add(Me.sufMinBeitrag2)
        Me.grp02Beitragsermittlung.Controls.Add(Me.chkMitversicherungFilialen)
        Me.grp02Beitragsermittlung.Controls.Add(Me.sufRisiko2)
        Me.grp02Beitragsermittlung.Controls.Add(Me.curBeitrag2)
        Me.grp02Beitragsermittlung.Controls.Add(Me.curMinBeitrag2)
        Me.grp02Beitragsermittlung.Controls.Add(Me.bsRisiko2)
        Me.grp02Beitragsermittlung.Controls.Add(Me.sufBeitrag1)
        Me.grp02Beitragsermittlung.Controls.Add(Me.sufMinBeitrag1)
        Me.grp02Beitragsermittlung.Controls.Add(Me.sufRisiko1)
        Me.grp02Beitragsermittlung.Controls.Add(Me.headBeitrag)
        Me.grp02Beitragsermittlung.Controls.Add(Me.curBeitrag1)
        Me.grp02Beitragsermittlung.Controls.Add(Me.headMinBeitrag)
        Me.grp02Beitragsermittlung.Controls.Add(Me.curMinBeitrag1)
        Me.grp02Beitragsermittlung.Controls.Add(Me.headRisiko)
        Me.grp02Beitragsermittlung.Controls.Add(Me.bsRisiko1)
        Me.grp02Beitragsermittlung.Controls.Add(Me.sufRisikosumme2)
        Me.grp02Beitragsermittlung.Controls.Add(Me.curRisikosumme2)
        Me.grp02Beitragsermittlung.Controls.Add(Me.lblRisikosumme2)
        Me.grp02Beitragsermittlung.Controls.Add(Me.sufRisikosumme1)
        Me.grp02Beitragsermittlung.Controls.Add(Me.curRisikosumme1)
        Me.grp02Beitragsermittlung.Controls.Add(Me.lblRisikosumme1)
        Me.grp02Beitragsermittlung.FireScrollEventOnMouseWheel = True
        Me.grp02Beitragsermittlung.Label = "Art der Beitragsermittlung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp02Beitragsermittlung.Location = New System.Drawing.Point(0, 270)
        Me.grp02Beitragsermittlung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02Beitragsermittlung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02Beitragsermittlung.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02Beitragsermittlung.Name = "grp02Beitragsermittlung"
        Me.grp02Beitragsermittlung.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02Beitragsermittlung.Size = New System.Drawing.Size(944, 240)
        Me.grp02Beitragsermittlung.TabIndex = 1
        Me.grp02Beitragsermittlung.UseDisabledStatePainter = False
        '
        'sufRisikozuschlag
        '
        Me.sufRisikozuschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufRisikozuschlag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufRisikozuschlag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufRisikozuschlag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufRisikozuschlag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sufRisikozuschlag.Location = New System.Drawing.Point(406, 204)
        Me.sufRisikozuschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufRisikozuschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufRisikozuschlag.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufRisikozuschlag.Name = "sufRisikozuschlag"
        Me.sufRisikozuschlag.Size = New System.Drawing.Size(13, 14)
        Me.sufRisikozuschlag.TabIndex = 33
        Me.sufRisikozuschlag.Text = "%"
        '
        'perRisikozuschlag
        '
        Me.perRisikozuschlag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlag.EditValue = ""
        Me.perRisikozuschlag.Enabled = False
        Me.perRisikozuschlag.Fehlermeldung = Nothing
        Me.perRisikozuschlag.HideValueByDisabling = True
        Me.perRisikozuschlag.IsError = False
        Me.perRisikozuschlag.IsPflichtfeld = False
        Me.perRisikozuschlag.IsReadOnly = False
        Me.perRisikozuschlag.KillValueByDisabling = False
        Me.perRisikozuschlag.Location = New System.Drawing.Point(337, 200)
        Me.perRisikozuschlag.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perRisikozuschlag.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.perRisikozuschlag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perRisikozuschlag.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis {" & _
            "1} ein!"
        Me.perRisikozuschlag.Name = "perRisikozuschlag"
        Me.perRisikozuschlag.NullByDisabled = True
        Me.perRisikozuschlag.NumericFormat = "n0"
        Me.perRisikozuschlag.Precision = 0
        Me.perRisikozuschlag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perRisikozuschlag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.Appearance.Options.UseFont = True
        Me.perRisikozuschlag.Properties.Appearance.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.Appearance.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perRisikozuschlag.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perRisikozuschlag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perRisikozuschlag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceFocused.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perRisikozuschlag.Properties.AutoHeight = False
    End Sub

End Class

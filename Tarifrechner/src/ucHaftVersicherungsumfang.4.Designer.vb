Partial Class ucHaftVersicherungsumfang
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur wird vom Windows Form Designer benötigt.
    'Das Bearbeiten ist mit dem Windows Form Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'bsRisiko2
        '
        Me.bsRisiko2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRisiko2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.bsRisiko2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsRisiko2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsRisiko2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRisiko2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRisiko2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRisiko2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRisiko2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRisiko2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.bsRisiko2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsRisiko2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRisiko2.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRisiko2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRisiko2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.bsRisiko2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.bsRisiko2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsRisiko2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsRisiko2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRisiko2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRisiko2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRisiko2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRisiko2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRisiko2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRisiko2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRisiko2.Properties.AutoHeight = False
        Me.bsRisiko2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRisiko2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRisiko2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRisiko2.Properties.ReadOnly = True
        Me.bsRisiko2.Round1000 = False
        Me.bsRisiko2.ShowErrorMsg = True
        Me.bsRisiko2.ShowZeroValue = False
        Me.bsRisiko2.Size = New System.Drawing.Size(80, 25)
        Me.bsRisiko2.TabIndex = 15
        Me.bsRisiko2.TabStop = False
        '
        'sufBeitrag1
        '
        Me.sufBeitrag1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufBeitrag1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufBeitrag1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufBeitrag1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufBeitrag1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufBeitrag1.Location = New System.Drawing.Point(896, 59)
        Me.sufBeitrag1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufBeitrag1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufBeitrag1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufBeitrag1.Name = "sufBeitrag1"
        Me.sufBeitrag1.Size = New System.Drawing.Size(8, 16)
        Me.sufBeitrag1.TabIndex = 11
        Me.sufBeitrag1.Text = "€"
        '
        'sufMinBeitrag1
        '
        Me.sufMinBeitrag1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufMinBeitrag1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufMinBeitrag1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufMinBeitrag1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufMinBeitrag1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufMinBeitrag1.Location = New System.Drawing.Point(761, 59)
        Me.sufMinBeitrag1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufMinBeitrag1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufMinBeitrag1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufMinBeitrag1.Name = "sufMinBeitrag1"
        Me.sufMinBeitrag1.Size = New System.Drawing.Size(8, 16)
        Me.sufMinBeitrag1.TabIndex = 8
        Me.sufMinBeitrag1.Text = "€"
        Me.sufMinBeitrag1.Visible = False
        '
        'sufRisiko1
        '
        Me.sufRisiko1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufRisiko1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufRisiko1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufRisiko1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufRisiko1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufRisiko1.Location = New System.Drawing.Point(592, 59)
        Me.sufRisiko1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufRisiko1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufRisiko1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufRisiko1.Name = "sufRisiko1"
        Me.sufRisiko1.Size = New System.Drawing.Size(13, 14)
        Me.sufRisiko1.TabIndex = 5
        Me.sufRisiko1.Text = "%"
        '
        'headBeitrag
        '
        Me.headBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.headBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.headBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.headBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.headBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.headBeitrag.Location = New System.Drawing.Point(812, 35)
        Me.headBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.headBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.headBeitrag.Margin = New System.Windows.Forms.Padding(10, 8, 10, 0)
        Me.headBeitrag.Name = "headBeitrag"
        Me.headBeitrag.Size = New System.Drawing.Size(125, 16)
        Me.headBeitrag.TabIndex = 9
        Me.headBeitrag.Text = "Jahresnettobeitrag"
        '
        'curBeitrag1
        '
        Me.curBeitrag1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag1.EditValue = ""
        Me.curBeitrag1.Fehlermeldung = Nothing
        Me.curBeitrag1.HideValueByDisabling = False
        Me.curBeitrag1.IsError = False
        Me.curBeitrag1.IsPflichtfeld = False
        Me.curBeitrag1.IsReadOnly = True
        Me.curBeitrag1.KillValueByDisabling = True
        Me.curBeitrag1.Location = New System.Drawing.Point(812, 55)
        Me.curBeitrag1.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitrag1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitrag1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitrag1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitrag1.Name = "curBeitrag1"
        Me.curBeitrag1.NullByDisabled = True
        Me.curBeitrag1.NumericFormat = "n2"
        Me.curBeitrag1.Precision = 2
        Me.curBeitrag1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitrag1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag1.Properties.Appearance.Options.UseFont = True
        Me.curBeitrag1.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitrag1.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitrag1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitrag1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitrag1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitrag1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitrag1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitrag1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitrag1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitrag1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitrag1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitrag1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitrag1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBeitrag1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitrag1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitrag1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitrag1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitrag1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitrag1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitrag1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitrag1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitrag1.Properties.AutoHeight = False
        Me.curBeitrag1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitrag1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitrag1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitrag1.Properties.ReadOnly = True
        Me.curBeitrag1.Round1000 = False
        Me.curBeitrag1.ShowErrorMsg = True
        Me.curBeitrag1.ShowZeroValue = False
        Me.curBeitrag1.Size = New System.Drawing.Size(80, 25)
        Me.curBeitrag1.TabIndex = 10
        Me.curBeitrag1.TabStop = False
        '
        'headMinBeitrag
        '
        Me.headMinBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.headMinBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.headMinBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.headMinBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.headMinBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.headMinBeitrag.Location = New System.Drawing.Point(677, 35)
        Me.headMinBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.headMinBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.headMinBeitrag.Margin = New System.Windows.Forms.Padding(10, 8, 10, 0)
        Me.headMinBeitrag.Name = "headMinBeitrag"
        Me.headMinBeitrag.Size = New System.Drawing.Size(120, 16)
        Me.headMinBeitrag.TabIndex = 6
        Me.headMinBeitrag.Text = "Mindestbeitrag"
        Me.headMinBeitrag.Visible = False
        '
        'curMinBeitrag1
        '
        Me.curMinBeitrag1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curMinBeitrag1.EditValue = ""
        Me.curMinBeitrag1.Fehlermeldung = Nothing
        Me.curMinBeitrag1.HideValueByDisabling = False
        Me.curMinBeitrag1.IsError = False
        Me.curMinBeitrag1.IsPflichtfeld = False
        Me.curMinBeitrag1.IsReadOnly = True
        Me.curMinBeitrag1.KillValueByDisabling = True
        Me.curMinBeitrag1.Location = New System.Drawing.Point(677, 55)
        Me.curMinBeitrag1.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curMinBeitrag1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curMinBeitrag1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curMinBeitrag1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curMinBeitrag1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curMinBeitrag1.Name = "curMinBeitrag1"
        Me.curMinBeitrag1.NullByDisabled = True
        Me.curMinBeitrag1.NumericFormat = "n2"
        Me.curMinBeitrag1.Precision = 2
        Me.curMinBeitrag1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curMinBeitrag1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitrag1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitrag1.Properties.Appearance.Options.UseFont = True
        Me.curMinBeitrag1.Properties.Appearance.Options.UseForeColor = True
        Me.curMinBeitrag1.Properties.Appearance.Options.UseTextOptions = True
        Me.curMinBeitrag1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curMinBeitrag1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curMinBeitrag1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curMinBeitrag1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitrag1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitrag1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curMinBeitrag1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curMinBeitrag1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curMinBeitrag1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curMinBeitrag1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curMinBeitrag1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitrag1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitrag1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curMinBeitrag1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curMinBeitrag1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curMinBeitrag1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curMinBeitrag1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curMinBeitrag1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitrag1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitrag1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curMinBeitrag1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curMinBeitrag1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curMinBeitrag1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curMinBeitrag1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curMinBeitrag1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curMinBeitrag1.Properties.AutoHeight = False
        Me.curMinBeitrag1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curMinBeitrag1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curMinBeitrag1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curMinBeitrag1.Properties.ReadOnly = True
        Me.curMinBeitrag1.Round1000 = False
        Me.curMinBeitrag1.ShowErrorMsg = True
        Me.curMinBeitrag1.ShowZeroValue = False
        Me.curMinBeitrag1.Size = New System.Drawing.Size(80, 25)
        Me.curMinBeitrag1.TabIndex = 7
        Me.curMinBeitrag1.TabStop = False
        Me.curMinBeitrag1.Visible = False
        '
        'headRisiko
        '
        Me.headRisiko.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.headRisiko.Appearance.ForeColor = System.Drawing.Color.Black
        Me.headRisiko.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.headRisiko.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.headRisiko.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.headRisiko.Location = New System.Drawing.Point(508, 35)
        Me.headRisiko.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.headRisiko.LookAndFeel.UseDefaultLookAndFeel = False
        Me.headRisiko.Margin = New System.Windows.Forms.Padding(10, 8, 10, 0)
        Me.headRisiko.Name = "headRisiko"
        Me.headRisiko.Size = New System.Drawing.Size(120, 16)
        Me.headRisiko.TabIndex = 3
        Me.headRisiko.Text = "Beitragssatz"
        '
        'bsRisiko1
        '
        Me.bsRisiko1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRisiko1.EditValue = ""
        Me.bsRisiko1.Fehlermeldung = Nothing
        Me.bsRisiko1.HideValueByDisabling = False
        Me.bsRisiko1.IsError = False
        Me.bsRisiko1.IsPflichtfeld = False
        Me.bsRisiko1.IsReadOnly = True
        Me.bsRisiko1.KillValueByDisabling = True
        Me.bsRisiko1.Location = New System.Drawing.Point(508, 55)
        Me.bsRisiko1.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.bsRisiko1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRisiko1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRisiko1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRisiko1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRisiko1.Name = "bsRisiko1"
        Me.bsRisiko1.NullByDisabled = True
        Me.bsRisiko1.NumericFormat = "n2"
        Me.bsRisiko1.Precision = 2
        Me.bsRisiko1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRisiko1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsRisiko1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRisiko1.Properties.Appearance.Options.UseFont = True
        Me.bsRisiko1.Properties.Appearance.Options.UseForeColor = True
        Me.bsRisiko1.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRisiko1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRisiko1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.bsRisiko1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsRisiko1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsRisiko1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRisiko1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRisiko1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRisiko1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRisiko1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRisiko1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.bsRisiko1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsRisiko1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRisiko1.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRisiko1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRisiko1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.bsRisiko1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.bsRisiko1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsRisiko1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsRisiko1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRisiko1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRisiko1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRisiko1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRisiko1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRisiko1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRisiko1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRisiko1.Properties.AutoHeight = False
        Me.bsRisiko1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRisiko1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRisiko1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRisiko1.Properties.ReadOnly = True
        Me.bsRisiko1.Round1000 = False
        Me.bsRisiko1.ShowErrorMsg = True
        Me.bsRisiko1.ShowZeroValue = False
        Me.bsRisiko1.Size = New System.Drawing.Size(80, 25)
        Me.bsRisiko1.TabIndex = 4
        Me.bsRisiko1.TabStop = False
        '
        'sufRisikosumme2
        '
        Me.sufRisikosumme2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufRisikosumme2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufRisikosumme2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufRisikosumme2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufRisikosumme2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufRisikosumme2.Location = New System.Drawing.Point(461, 91)
        Me.sufRisikosumme2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufRisikosumme2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufRisikosumme2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufRisikosumme2.Name = "sufRisikosumme2"
        Me.sufRisikosumme2.Size = New System.Drawing.Size(8, 16)
        Me.sufRisikosumme2.TabIndex = 14
        Me.sufRisikosumme2.Text = "€"
        '
        'curRisikosumme2
        '
        Me.curRisikosumme2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRisikosumme2.EditValue = ""
        Me.curRisikosumme2.Fehlermeldung = Nothing
        Me.curRisikosumme2.HideValueByDisabling = True
        Me.curRisikosumme2.IsError = False
        Me.curRisikosumme2.IsPflichtfeld = False
        Me.curRisikosumme2.IsReadOnly = False
        Me.curRisikosumme2.KillValueByDisabling = True
        Me.curRisikosumme2.Location = New System.Drawing.Point(337, 87)
        Me.curRisikosumme2.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curRisikosumme2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRisikosumme2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRisikosumme2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRisikosumme2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRisikosumme2.Name = "curRisikosumme2"
        Me.curRisikosumme2.NullByDisabled = True
        Me.curRisikosumme2.NumericFormat = "n0"
        Me.curRisikosumme2.Precision = 0
        Me.curRisikosumme2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRisikosumme2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curRisikosumme2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRisikosumme2.Properties.Appearance.Options.UseFont = True
        Me.curRisikosumme2.Properties.Appearance.Options.UseForeColor = True
        Me.curRisikosumme2.Properties.Appearance.Options.UseTextOptions = True
        Me.curRisikosumme2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curRisikosumme2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisikosumme2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curRisikosumme2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curRisikosumme2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRisikosumme2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRisikosumme2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRisikosumme2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRisikosumme2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRisikosumme2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisikosumme2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curRisikosumme2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRisikosumme2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRisikosumme2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRisikosumme2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curRisikosumme2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisikosumme2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curRisikosumme2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curRisikosumme2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRisikosumme2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRisikosumme2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRisikosumme2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRisikosumme2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRisikosumme2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRisikosumme2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisikosumme2.Properties.AutoHeight = False
        Me.curRisikosumme2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curRisikosumme2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRisikosumme2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRisikosumme2.Properties.MaxLength = 12
        Me.curRisikosumme2.Round1000 = False
        Me.curRisikosumme2.ShowErrorMsg = True
        Me.curRisikosumme2.ShowZeroValue = False
        Me.curRisikosumme2.Size = New System.Drawing.Size(120, 25)
        Me.curRisikosumme2.TabIndex = 13
        '
        'lblRisikosumme2
        '
        Me.lblRisikosumme2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblRisikosumme2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikosumme2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikosumme2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRisikosumme2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRisikosumme2.Location = New System.Drawing.Point(17, 93)
        Me.lblRisikosumme2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikosumme2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikosumme2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblRisikosumme2.Name = "lblRisikosumme2"
        Me.lblRisikosumme2.Size = New System.Drawing.Size(300, 16)
        Me.lblRisikosumme2.TabIndex = 12
        Me.lblRisikosumme2.Text = "Weitere Wagnismenge"
        '
        'sufRisikosumme1
        '
        Me.sufRisikosumme1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufRisikosumme1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufRisikosumme1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufRisikosumme1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufRisikosumme1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufRisikosumme1.Location = New System.Drawing.Point(461, 59)
        Me.sufRisikosumme1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufRisikosumme1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufRisikosumme1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufRisikosumme1.Name = "sufRisikosumme1"
        Me.sufRisikosumme1.Size = New System.Drawing.Size(8, 16)
        Me.sufRisikosumme1.TabIndex = 2
        Me.sufRisikosumme1.Text = "€"
        '
        'curRisikosumme1
        '
        Me.curRisikosumme1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRisikosumme1.EditValue = ""
        Me.curRisikosumme1.Fehlermeldung = Nothing
        Me.curRisikosumme1.HideValueByDisabling = True
        Me.curRisikosumme1.IsError = False
        Me.curRisikosumme1.IsPflichtfeld = False
        Me.curRisikosumme1.IsReadOnly = False
        Me.curRisikosumme1.KillValueByDisabling = True
        Me.curRisikosumme1.Location = New System.Drawing.Point(337, 55)
        Me.curRisikosumme1.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curRisikosumme1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRisikosumme1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRisikosumme1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRisikosumme1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRisikosumme1.Name = "curRisikosumme1"
        Me.curRisikosumme1.NullByDisabled = True
        Me.curRisikosumme1.NumericFormat = "n0"
        Me.curRisikosumme1.Precision = 0
        Me.curRisikosumme1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRisikosumme1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curRisikosumme1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRisikosumme1.Properties.Appearance.Options.UseFont = True
        Me.curRisikosumme1.Properties.Appearance.Options.UseForeColor = True
        Me.curRisikosumme1.Properties.Appearance.Options.UseTextOptions = True
        Me.curRisikosumme1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curRisikosumme1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisikosumme1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curRisikosumme1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curRisikosumme1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRisikosumme1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRisikosumme1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRisikosumme1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRisikosumme1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRisikosumme1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisikosumme1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curRisikosumme1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRisikosumme1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRisikosumme1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRisikosumme1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curRisikosumme1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisikosumme1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curRisikosumme1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curRisikosumme1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRisikosumme1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRisikosumme1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRisikosumme1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRisikosumme1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRisikosumme1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRisikosumme1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisikosumme1.Properties.AutoHeight = False
        Me.curRisikosumme1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curRisikosumme1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRisikosumme1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRisikosumme1.Properties.MaxLength = 12
        Me.curRisikosumme1.Round1000 = False
        Me.curRisikosumme1.ShowErrorMsg = True
        Me.curRisikosumme1.ShowZeroValue = False
        Me.curRisikosumme1.Size = New System.Drawing.Size(120, 25)
        Me.curRisikosumme1.TabIndex = 1
        '
        'lblRisikosumme1
        '
        Me.lblRisikosumme1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblRisikosumme1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikosumme1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikosumme1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRisikosumme1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRisikosumme1.Location = New System.Drawing.Point(17, 61)
        Me.lblRisikosumme1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikosumme1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikosumme1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblRisikosumme1.Name = "lblRisikosumme1"
        Me.lblRisikosumme1.Size = New System.Drawing.Size(300, 16)
        Me.lblRisikosumme1.TabIndex = 0
        Me.lblRisikosumme1.Text = "Wagnismenge"
        '
        'grp04Selbstbehalte
        '
        Me.grp04Selbstbehalte.AktivesPanel = True
        Me.grp04Selbstbehalte.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp04Selbstbehalte.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp04Selbstbehalte.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grp04Selbstbehalte.Appearance.Options.UseBackColor = True
        Me.grp04Selbstbehalte.Appearance.Options.UseBorderColor = True
        Me.grp04Selbstbehalte.Appearance.Options.UseFont = True
    End Sub
End Class

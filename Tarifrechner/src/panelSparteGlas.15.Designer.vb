Partial Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGlas))
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme0b.Properties.AutoHeight = False
        Me.curZwischensumme0b.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curZwischensumme0b.Properties.DisplayFormat.FormatString = "c2"
        Me.curZwischensumme0b.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curZwischensumme0b.Properties.EditFormat.FormatString = "c2"
        Me.curZwischensumme0b.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curZwischensumme0b.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curZwischensumme0b.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curZwischensumme0b.Properties.ReadOnly = True
        Me.curZwischensumme0b.Round1000 = False
        Me.curZwischensumme0b.ShowErrorMsg = True
        Me.curZwischensumme0b.ShowZeroValue = False
        Me.curZwischensumme0b.Size = New System.Drawing.Size(120, 25)
        Me.curZwischensumme0b.TabIndex = 18
        Me.curZwischensumme0b.TabStop = False
        Me.curZwischensumme0b.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(13, 245)
        Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(104, 14)
        Me.LabelControl1.TabIndex = 9
        Me.LabelControl1.Text = "Zwischensumme"
        Me.LabelControl1.Visible = False
        '
        'perExistenzgründernachlass
        '
        Me.perExistenzgründernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perExistenzgründernachlass.EditValue = ""
        Me.perExistenzgründernachlass.Fehlermeldung = Nothing
        Me.perExistenzgründernachlass.HideValueByDisabling = False
        Me.perExistenzgründernachlass.IsError = False
        Me.perExistenzgründernachlass.IsPflichtfeld = False
        Me.perExistenzgründernachlass.IsReadOnly = True
        Me.perExistenzgründernachlass.KillValueByDisabling = True
        Me.perExistenzgründernachlass.Location = New System.Drawing.Point(300, 131)
        Me.perExistenzgründernachlass.Margin = New System.Windows.Forms.Padding(16, 4, 4, 4)
        Me.perExistenzgründernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perExistenzgründernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perExistenzgründernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perExistenzgründernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perExistenzgründernachlass.Name = "perExistenzgründernachlass"
        Me.perExistenzgründernachlass.NullByDisabled = True
        Me.perExistenzgründernachlass.NumericFormat = "n0"
        Me.perExistenzgründernachlass.Precision = 0
        Me.perExistenzgründernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perExistenzgründernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perExistenzgründernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perExistenzgründernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perExistenzgründernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.perExistenzgründernachlass.Properties.Appearance.Options.UseFont = True
        Me.perExistenzgründernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perExistenzgründernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perExistenzgründernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perExistenzgründernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perExistenzgründernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perExistenzgründernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perExistenzgründernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perExistenzgründernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perExistenzgründernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perExistenzgründernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perExistenzgründernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perExistenzgründernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perExistenzgründernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perExistenzgründernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perExistenzgründernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perExistenzgründernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perExistenzgründernachlass.Properties.AutoHeight = False
        Me.perExistenzgründernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perExistenzgründernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perExistenzgründernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perExistenzgründernachlass.Properties.ReadOnly = True
        Me.perExistenzgründernachlass.Round1000 = False
        Me.perExistenzgründernachlass.ShowErrorMsg = True
        Me.perExistenzgründernachlass.ShowZeroValue = False
        Me.perExistenzgründernachlass.Size = New System.Drawing.Size(50, 25)
        Me.perExistenzgründernachlass.TabIndex = 21
        Me.perExistenzgründernachlass.TabStop = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl6.Location = New System.Drawing.Point(354, 137)
        Me.LabelControl6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl6.TabIndex = 22
        Me.LabelControl6.Text = "%"
        '
        'curBündelnachlass
        '
        Me.curBündelnachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBündelnachlass.EditValue = ""
        Me.curBündelnachlass.Fehlermeldung = Nothing
        Me.curBündelnachlass.HideValueByDisabling = False
        Me.curBündelnachlass.IsError = False
        Me.curBündelnachlass.IsPflichtfeld = False
        Me.curBündelnachlass.IsReadOnly = True
        Me.curBündelnachlass.KillValueByDisabling = True
        Me.curBündelnachlass.Location = New System.Drawing.Point(374, 95)
        Me.curBündelnachlass.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curBündelnachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBündelnachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBündelnachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBündelnachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBündelnachlass.Name = "curBündelnachlass"
        Me.curBündelnachlass.NullByDisabled = True
        Me.curBündelnachlass.NumericFormat = "n2"
        Me.curBündelnachlass.Precision = 2
        Me.curBündelnachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBündelnachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBündelnachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBündelnachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBündelnachlass.Properties.Appearance.Options.UseBackColor = True
        Me.curBündelnachlass.Properties.Appearance.Options.UseFont = True
        Me.curBündelnachlass.Properties.Appearance.Options.UseForeColor = True
        Me.curBündelnachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.curBündelnachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBündelnachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBündelnachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBündelnachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBündelnachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBündelnachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBündelnachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBündelnachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBündelnachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBündelnachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBündelnachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBündelnachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBündelnachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBündelnachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBündelnachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBündelnachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBündelnachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBündelnachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBündelnachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBündelnachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBündelnachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBündelnachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBündelnachlass.Properties.AutoHeight = False
        Me.curBündelnachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBündelnachlass.Properties.DisplayFormat.FormatString = "c2"
        Me.curBündelnachlass.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBündelnachlass.Properties.EditFormat.FormatString = "c2"
        Me.curBündelnachlass.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBündelnachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBündelnachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBündelnachlass.Properties.ReadOnly = True
        Me.curBündelnachlass.Round1000 = False
        Me.curBündelnachlass.ShowErrorMsg = True
        Me.curBündelnachlass.ShowZeroValue = False
        Me.curBündelnachlass.Size = New System.Drawing.Size(120, 25)
        Me.curBündelnachlass.TabIndex = 15
        Me.curBündelnachlass.TabStop = False
        Me.curBündelnachlass.Visible = False
        '
        'perBündelnachlass
        '
        Me.perBündelnachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perBündelnachlass.EditValue = ""
        Me.perBündelnachlass.Fehlermeldung = Nothing
        Me.perBündelnachlass.HideValueByDisabling = False
        Me.perBündelnachlass.IsError = False
        Me.perBündelnachlass.IsPflichtfeld = False
        Me.perBündelnachlass.IsReadOnly = True
        Me.perBündelnachlass.KillValueByDisabling = True
        Me.perBündelnachlass.Location = New System.Drawing.Point(300, 98)
        Me.perBündelnachlass.Margin = New System.Windows.Forms.Padding(16, 4, 4, 4)
        Me.perBündelnachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perBündelnachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perBündelnachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perBündelnachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perBündelnachlass.Name = "perBündelnachlass"
        Me.perBündelnachlass.NullByDisabled = True
        Me.perBündelnachlass.NumericFormat = "n0"
        Me.perBündelnachlass.Precision = 0
        Me.perBündelnachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perBündelnachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perBündelnachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perBündelnachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perBündelnachlass.Properties.Appearance.Options.UseBackColor = True
        Me.perBündelnachlass.Properties.Appearance.Options.UseFont = True
        Me.perBündelnachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perBündelnachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perBündelnachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perBündelnachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perBündelnachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perBündelnachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perBündelnachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perBündelnachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perBündelnachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perBündelnachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perBündelnachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perBündelnachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perBündelnachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perBündelnachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perBündelnachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perBündelnachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perBündelnachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perBündelnachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perBündelnachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perBündelnachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perBündelnachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perBündelnachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perBündelnachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perBündelnachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perBündelnachlass.Properties.AutoHeight = False
        Me.perBündelnachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perBündelnachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perBündelnachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perBündelnachlass.Properties.ReadOnly = True
        Me.perBündelnachlass.Round1000 = False
        Me.perBündelnachlass.ShowErrorMsg = True
        Me.perBündelnachlass.ShowZeroValue = False
        Me.perBündelnachlass.Size = New System.Drawing.Size(50, 25)
        Me.perBündelnachlass.TabIndex = 13
        Me.perBündelnachlass.TabStop = False
        '
        'curZwischensumme0a
        '
        Me.curZwischensumme0a.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme0a.EditValue = ""
        Me.curZwischensumme0a.Fehlermeldung = Nothing
        Me.curZwischensumme0a.HideValueByDisabling = False
        Me.curZwischensumme0a.IsError = False
        Me.curZwischensumme0a.IsPflichtfeld = False
        Me.curZwischensumme0a.IsReadOnly = True
        Me.curZwischensumme0a.KillValueByDisabling = True
        Me.curZwischensumme0a.Location = New System.Drawing.Point(246, 240)
        Me.curZwischensumme0a.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curZwischensumme0a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curZwischensumme0a.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme0a.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curZwischensumme0a.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curZwischensumme0a.Name = "curZwischensumme0a"
        Me.curZwischensumme0a.NullByDisabled = True
        Me.curZwischensumme0a.NumericFormat = "n2"
        Me.curZwischensumme0a.Precision = 2
        Me.curZwischensumme0a.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curZwischensumme0a.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curZwischensumme0a.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0a.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0a.Properties.Appearance.Options.UseBackColor = True
        Me.curZwischensumme0a.Properties.Appearance.Options.UseFont = True
        Me.curZwischensumme0a.Properties.Appearance.Options.UseForeColor = True
        Me.curZwischensumme0a.Properties.Appearance.Options.UseTextOptions = True
        Me.curZwischensumme0a.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme0a.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme0a.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0a.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0a.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curZwischensumme0a.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curZwischensumme0a.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curZwischensumme0a.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curZwischensumme0a.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme0a.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0a.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0a.Properties.AppearanceFocused.Options.UseFont = True
        Me.curZwischensumme0a.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme0a.Properties.AutoHeight = False
        Me.curZwischensumme0a.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curZwischensumme0a.Properties.DisplayFormat.FormatString = "c2"
        Me.curZwischensumme0a.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curZwischensumme0a.Properties.EditFormat.FormatString = "c2"
        Me.curZwischensumme0a.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curZwischensumme0a.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curZwischensumme0a.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curZwischensumme0a.Properties.ReadOnly = True
        Me.curZwischensumme0a.Round1000 = False
        Me.curZwischensumme0a.ShowErrorMsg = True
        Me.curZwischensumme0a.ShowZeroValue = False
        Me.curZwischensumme0a.Size = New System.Drawing.Size(120, 25)
        Me.curZwischensumme0a.TabIndex = 10
        Me.curZwischensumme0a.TabStop = False
        Me.curZwischensumme0a.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Location = New System.Drawing.Point(12, 103)
        Me.LabelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(98, 14)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "Bündelnachlass"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Location = New System.Drawing.Point(354, 103)
        Me.LabelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "%"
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
        Me.objToolTipController.AppearanceTitle.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.objToolTipController.Rounded = True
        Me.objToolTipController.ShowBeak = True
        '
        'panelSparteGlas
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpGlasVI)
        Me.Controls.Add(Me.grpGlasV)
        Me.Controls.Add(Me.grpGlasIV)
        Me.Controls.Add(Me.grpGlasIII)
        Me.Controls.Add(Me.grpGlasII)
        Me.Controls.Add(Me.grpGlas1)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "panelSparteGlas"
        Me.Size = New System.Drawing.Size(944, 1248)
        CType(Me.bsEinschluss8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschlussSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehungSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschlussSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curZwischensumme2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttobeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNettobeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschlussWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehungWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschlussWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intFlaecheIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragsatzIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragIII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSUIII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBeitragsatzIII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasIII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intFlaecheII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragsatzII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intFlaecheI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragsatzI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perGlasDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGlasSonderkostenBeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGlasSonderkostenErhoehung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGlasSonderkosten.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasSonderkosten.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGlas1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGlas1.ResumeLayout(False)
        Me.grpGlas1.PerformLayout()
        CType(Me.curMindestbeitragIII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMindestbeitragII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGlasII, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGlasII.ResumeLayout(False)
        Me.grpGlasII.PerformLayout()
        CType(Me.chkEinschluss9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGlasIII, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGlasIII.ResumeLayout(False)
        Me.grpGlasIII.PerformLayout()
        CType(Me.grpGlasIV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGlasIV.ResumeLayout(False)
        Me.grpGlasIV.PerformLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGlasV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGlasV.ResumeLayout(False)
        Me.grpGlasV.PerformLayout()
        CType(Me.cmbGlasSB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perGlasSB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGlasSBBetrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGlasVI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGlasVI.ResumeLayout(False)
        Me.grpGlasVI.PerformLayout()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curExistenzgründernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curZwischensumme0b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perExistenzgründernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curZwischensumme0a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

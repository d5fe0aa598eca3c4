Partial Class panelSparteHaftpflicht
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblNettobeitrag
        '
        Me.lblNettobeitrag.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.lblNettobeitrag.Appearance.TextOptions.WordWrap = Global.DevExpress.Utils.WordWrap.Wrap
        Me.lblNettobeitrag.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblNettobeitrag.Location = New System.Drawing.Point(565, 139)
        Me.lblNettobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblNettobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblNettobeitrag.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblNettobeitrag.Name = "lblNettobeitrag"
        Me.lblNettobeitrag.Size = New System.Drawing.Size(120, 14)
        Me.lblNettobeitrag.TabIndex = 33
        Me.lblNettobeitrag.Text = "Jahresnettobeitrag"
        '
        'perSondernachlass
        '
        Me.perSondernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlass.EditValue = ""
        Me.perSondernachlass.Fehlermeldung = Nothing
        Me.perSondernachlass.HideValueByDisabling = False
        Me.perSondernachlass.IsError = False
        Me.perSondernachlass.IsPflichtfeld = False
        Me.perSondernachlass.IsReadOnly = False
        Me.perSondernachlass.KillValueByDisabling = False
        Me.perSondernachlass.Location = New System.Drawing.Point(345, 32)
        Me.perSondernachlass.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perSondernachlass.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSondernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSondernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perSondernachlass.Name = "perSondernachlass"
        Me.perSondernachlass.NullByDisabled = True
        Me.perSondernachlass.NumericFormat = "n1"
        Me.perSondernachlass.Precision = 1
        Me.perSondernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.Appearance.Options.UseFont = True
        Me.perSondernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perSondernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.Appearance.TextOptions.HAlignment = CType(1, DevExpress.Utils.HorzAlignment)
        Me.perSondernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perSondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.perSondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perSondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = CType(1, DevExpress.Utils.HorzAlignment)
        Me.perSondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.perSondernachlass.Properties.AutoHeight = False
        Me.perSondernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perSondernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSondernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSondernachlass.Round1000 = False
        Me.perSondernachlass.ShowErrorMsg = True
        Me.perSondernachlass.ShowZeroValue = False
        Me.perSondernachlass.Size = New System.Drawing.Size(50, 25)
        Me.perSondernachlass.TabIndex = 1
        Me.perSondernachlass.Tag = "Save"
        '
        'lblSondernachlass
        '
        Me.lblSondernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSondernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSondernachlass.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.lblSondernachlass.Appearance.TextOptions.WordWrap = Global.DevExpress.Utils.WordWrap.Wrap
        Me.lblSondernachlass.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblSondernachlass.Location = New System.Drawing.Point(12, 37)
        Me.lblSondernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSondernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSondernachlass.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.lblSondernachlass.Name = "lblSondernachlass"
        Me.lblSondernachlass.Size = New System.Drawing.Size(100, 14)
        Me.lblSondernachlass.TabIndex = 0
        Me.lblSondernachlass.Text = "Sondernachlass"
        '
        'lblZwischensumme1
        '
        Me.lblZwischensumme1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblZwischensumme1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZwischensumme1.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.lblZwischensumme1.Appearance.TextOptions.WordWrap = Global.DevExpress.Utils.WordWrap.Wrap
        Me.lblZwischensumme1.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblZwischensumme1.Location = New System.Drawing.Point(180, 207)
        Me.lblZwischensumme1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZwischensumme1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZwischensumme1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblZwischensumme1.Name = "lblZwischensumme1"
        Me.lblZwischensumme1.Size = New System.Drawing.Size(103, 14)
        Me.lblZwischensumme1.TabIndex = 6
        Me.lblZwischensumme1.Text = "Tarifabweichung"
        Me.lblZwischensumme1.Visible = False
        '
        'curExistenzgründernachlass
        '
        Me.curExistenzgründernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curExistenzgründernachlass.EditValue = ""
        Me.curExistenzgründernachlass.Fehlermeldung = Nothing
        Me.curExistenzgründernachlass.HideValueByDisabling = False
        Me.curExistenzgründernachlass.IsError = False
        Me.curExistenzgründernachlass.IsPflichtfeld = False
        Me.curExistenzgründernachlass.IsReadOnly = True
        Me.curExistenzgründernachlass.KillValueByDisabling = True
        Me.curExistenzgründernachlass.Location = New System.Drawing.Point(439, 132)
        Me.curExistenzgründernachlass.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.curExistenzgründernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curExistenzgründernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curExistenzgründernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curExistenzgründernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curExistenzgründernachlass.Name = "curExistenzgründernachlass"
        Me.curExistenzgründernachlass.NullByDisabled = True
        Me.curExistenzgründernachlass.NumericFormat = "n2"
        Me.curExistenzgründernachlass.Precision = 2
        Me.curExistenzgründernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curExistenzgründernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curExistenzgründernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curExistenzgründernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curExistenzgründernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.curExistenzgründernachlass.Properties.Appearance.Options.UseFont = True
        Me.curExistenzgründernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.curExistenzgründernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.curExistenzgründernachlass.Properties.Appearance.TextOptions.HAlignment = CType(3, DevExpress.Utils.HorzAlignment)
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.curExistenzgründernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curExistenzgründernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curExistenzgründernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.curExistenzgründernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = CType(3, DevExpress.Utils.HorzAlignment)
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.curExistenzgründernachlass.Properties.AutoHeight = False
        Me.curExistenzgründernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curExistenzgründernachlass.Properties.DisplayFormat.FormatString = "c2"
        Me.curExistenzgründernachlass.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curExistenzgründernachlass.Properties.EditFormat.FormatString = "c2"
        Me.curExistenzgründernachlass.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curExistenzgründernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curExistenzgründernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curExistenzgründernachlass.Properties.ReadOnly = True
        Me.curExistenzgründernachlass.Round1000 = False
        Me.curExistenzgründernachlass.ShowErrorMsg = True
        Me.curExistenzgründernachlass.ShowZeroValue = False
        Me.curExistenzgründernachlass.Size = New System.Drawing.Size(120, 25)
        Me.curExistenzgründernachlass.TabIndex = 23
        Me.curExistenzgründernachlass.TabStop = False
        Me.curExistenzgründernachlass.Visible = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.LabelControl4.Appearance.TextOptions.WordWrap = Global.DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl4.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl4.Location = New System.Drawing.Point(63, 270)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(104, 14)
        Me.LabelControl4.TabIndex = 17
        Me.LabelControl4.Text = "Zwischensumme"
        Me.LabelControl4.Visible = False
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
        Me.perBündelnachlass.Location = New System.Drawing.Point(345, 98)
        Me.perBündelnachlass.Margin = New System.Windows.Forms.Padding(12, 3, 3, 3)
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
        Me.perBündelnachlass.Properties.Appearance.TextOptions.HAlignment = CType(3, DevExpress.Utils.HorzAlignment)
        Me.perBündelnachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perBündelnachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perBündelnachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perBündelnachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perBündelnachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perBündelnachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perBündelnachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perBündelnachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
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
        Me.perBündelnachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = CType(3, DevExpress.Utils.HorzAlignment)
        Me.perBündelnachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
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
        'unitSondernachlass
        '
        Me.unitSondernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitSondernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitSondernachlass.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.unitSondernachlass.Appearance.TextOptions.WordWrap = Global.DevExpress.Utils.WordWrap.Wrap
        Me.unitSondernachlass.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.unitSondernachlass.Location = New System.Drawing.Point(399, 37)
        Me.unitSondernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitSondernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitSondernachlass.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.unitSondernachlass.Name = "unitSondernachlass"
        Me.unitSondernachlass.Size = New System.Drawing.Size(13, 14)
        Me.unitSondernachlass.TabIndex = 2
        Me.unitSondernachlass.Text = "%"
        '
        'curSondernachlass
        '
        Me.curSondernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSondernachlass.EditValue = ""
        Me.curSondernachlass.Fehlermeldung = Nothing
        Me.curSondernachlass.HideValueByDisabling = False
        Me.curSondernachlass.IsError = False
        Me.curSondernachlass.IsPflichtfeld = False
        Me.curSondernachlass.IsReadOnly = True
        Me.curSondernachlass.KillValueByDisabling = True
        Me.curSondernachlass.Location = New System.Drawing.Point(296, 200)
        Me.curSondernachlass.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.curSondernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSondernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSondernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSondernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSondernachlass.Name = "curSondernachlass"
        Me.curSondernachlass.NullByDisabled = True
        Me.curSondernachlass.NumericFormat = "n2"
        Me.curSondernachlass.Precision = 2
        Me.curSondernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSondernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curSondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSondernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.curSondernachlass.Properties.Appearance.Options.UseFont = True
        Me.curSondernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.curSondernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.curSondernachlass.Properties.Appearance.TextOptions.HAlignment = CType(3, DevExpress.Utils.HorzAlignment)
        Me.curSondernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curSondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.curSondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curSondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = CType(3, DevExpress.Utils.HorzAlignment)
        Me.curSondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.curSondernachlass.Properties.AutoHeight = False
        Me.curSondernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curSondernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSondernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSondernachlass.Properties.ReadOnly = True
        Me.curSondernachlass.Round1000 = False
        Me.curSondernachlass.ShowErrorMsg = True
        Me.curSondernachlass.ShowZeroValue = False
        Me.curSondernachlass.Size = New System.Drawing.Size(100, 25)
        Me.curSondernachlass.TabIndex = 7
        Me.curSondernachlass.TabStop = False
        Me.curSondernachlass.Visible = False
        '
        'curZwischensumme0b
        '
        Me.curZwischensumme0b.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme0b.EditValue = ""
        Me.curZwischensumme0b.Fehlermeldung = Nothing
        Me.curZwischensumme0b.HideValueByDisabling = False
        Me.curZwischensumme0b.IsError = False
        Me.curZwischensumme0b.IsPflichtfeld = False
        Me.curZwischensumme0b.IsReadOnly = True
        Me.curZwischensumme0b.KillValueByDisabling = True
        Me.curZwischensumme0b.Location = New System.Drawing.Point(296, 265)
        Me.curZwischensumme0b.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curZwischensumme0b.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curZwischensumme0b.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme0b.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curZwischensumme0b.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curZwischensumme0b.Name = "curZwischensumme0b"
        Me.curZwischensumme0b.NullByDisabled = True
        Me.curZwischensumme0b.NumericFormat = "n2"
        Me.curZwischensumme0b.Precision = 2
        Me.curZwischensumme0b.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curZwischensumme0b.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curZwischensumme0b.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0b.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0b.Properties.Appearance.Options.UseBackColor = True
        Me.curZwischensumme0b.Properties.Appearance.Options.UseFont = True
        Me.curZwischensumme0b.Properties.Appearance.Options.UseForeColor = True
        Me.curZwischensumme0b.Properties.Appearance.Options.UseTextOptions = True
        Me.curZwischensumme0b.Properties.Appearance.TextOptions.HAlignment = CType(3, DevExpress.Utils.HorzAlignment)
        Me.curZwischensumme0b.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme0b.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0b.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0b.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curZwischensumme0b.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curZwischensumme0b.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curZwischensumme0b.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curZwischensumme0b.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.curZwischensumme0b.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0b.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0b.Properties.AppearanceFocused.Options.UseFont = True
        Me.curZwischensumme0b.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.TextOptions.HAlignment = CType(3, DevExpress.Utils.HorzAlignment)
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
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
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.LabelControl5.Appearance.TextOptions.WordWrap = Global.DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl5.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl5.Location = New System.Drawing.Point(12, 136)
        Me.LabelControl5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(158, 14)
        Me.LabelControl5.TabIndex = 20
        Me.LabelControl5.Text = "Existenzgründernachlass"
        '
        'curDauernachlass
        '
        Me.curDauernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curDauernachlass.EditValue = ""
        Me.curDauernachlass.Fehlermeldung = Nothing
        Me.curDauernachlass.HideValueByDisabling = False
        Me.curDauernachlass.IsError = False
        Me.curDauernachlass.IsPflichtfeld = False
        Me.curDauernachlass.IsReadOnly = True
        Me.curDauernachlass.KillValueByDisabling = True
        Me.curDauernachlass.Location = New System.Drawing.Point(439, 166)
        Me.curDauernachlass.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.curDauernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curDauernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curDauernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curDauernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curDauernachlass.Name = "curDauernachlass"
        Me.curDauernachlass.NullByDisabled = True
        Me.curDauernachlass.NumericFormat = "n2"
        Me.curDauernachlass.Precision = 2
        Me.curDauernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curDauernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curDauernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curDauernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.curDauernachlass.Properties.Appearance.Options.UseFont = True
        Me.curDauernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.curDauernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.curDauernachlass.Properties.Appearance.TextOptions.HAlignment = CType(3, DevExpress.Utils.HorzAlignment)
        Me.curDauernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curDauernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curDauernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curDauernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.curDauernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curDauernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.curDauernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curDauernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curDauernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = CType(3, DevExpress.Utils.HorzAlignment)
        Me.curDauernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.curDauernachlass.Properties.AutoHeight = False
        Me.curDauernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curDauernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curDauernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curDauernachlass.Properties.ReadOnly = True
        Me.curDauernachlass.Round1000 = False
        Me.curDauernachlass.ShowErrorMsg = True
        Me.curDauernachlass.ShowZeroValue = False
        Me.curDauernachlass.Size = New System.Drawing.Size(120, 25)
        Me.curDauernachlass.TabIndex = 31
        Me.curDauernachlass.TabStop = False
        Me.curDauernachlass.Visible = False
        '
        'lblDauernachlass
        '
        Me.lblDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDauernachlass.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.lblDauernachlass.Appearance.TextOptions.WordWrap = Global.DevExpress.Utils.WordWrap.Wrap
        Me.lblDauernachlass.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblDauernachlass.Location = New System.Drawing.Point(12, 169)
        Me.lblDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDauernachlass.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.lblDauernachlass.Name = "lblDauernachlass"
        Me.lblDauernachlass.Size = New System.Drawing.Size(93, 14)
        Me.lblDauernachlass.TabIndex = 28

    End Sub

End Class

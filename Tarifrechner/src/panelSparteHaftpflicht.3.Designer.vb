Partial Class panelSparteHaftpflicht
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.lblDauernachlass.Text = "Dauernachlass"
        '
        'perDauernachlass
        '
        Me.perDauernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perDauernachlass.EditValue = ""
        Me.perDauernachlass.Fehlermeldung = Nothing
        Me.perDauernachlass.HideValueByDisabling = False
        Me.perDauernachlass.IsError = False
        Me.perDauernachlass.IsPflichtfeld = False
        Me.perDauernachlass.IsReadOnly = True
        Me.perDauernachlass.KillValueByDisabling = True
        Me.perDauernachlass.Location = New System.Drawing.Point(345, 164)
        Me.perDauernachlass.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perDauernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perDauernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perDauernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perDauernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perDauernachlass.Name = "perDauernachlass"
        Me.perDauernachlass.NullByDisabled = True
        Me.perDauernachlass.NumericFormat = "n0"
        Me.perDauernachlass.Precision = 0
        Me.perDauernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perDauernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perDauernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.perDauernachlass.Properties.Appearance.Options.UseFont = True
        Me.perDauernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perDauernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perDauernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perDauernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perDauernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perDauernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perDauernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perDauernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perDauernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perDauernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perDauernachlass.Properties.AutoHeight = False
        Me.perDauernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perDauernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perDauernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perDauernachlass.Properties.ReadOnly = True
        Me.perDauernachlass.Round1000 = False
        Me.perDauernachlass.ShowErrorMsg = True
        Me.perDauernachlass.ShowZeroValue = False
        Me.perDauernachlass.Size = New System.Drawing.Size(50, 25)
        Me.perDauernachlass.TabIndex = 29
        Me.perDauernachlass.TabStop = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl6.Location = New System.Drawing.Point(399, 136)
        Me.LabelControl6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl6.TabIndex = 22
        Me.LabelControl6.Text = "%"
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
        Me.perExistenzgründernachlass.Location = New System.Drawing.Point(345, 131)
        Me.perExistenzgründernachlass.Margin = New System.Windows.Forms.Padding(12, 3, 3, 3)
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
        'curNettobeitrag
        '
        Me.curNettobeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNettobeitrag.EditValue = ""
        Me.curNettobeitrag.Fehlermeldung = Nothing
        Me.curNettobeitrag.HideValueByDisabling = False
        Me.curNettobeitrag.IsError = False
        Me.curNettobeitrag.IsPflichtfeld = False
        Me.curNettobeitrag.IsReadOnly = True
        Me.curNettobeitrag.KillValueByDisabling = True
        Me.curNettobeitrag.Location = New System.Drawing.Point(815, 132)
        Me.curNettobeitrag.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.curNettobeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curNettobeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNettobeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNettobeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curNettobeitrag.Name = "curNettobeitrag"
        Me.curNettobeitrag.NullByDisabled = True
        Me.curNettobeitrag.NumericFormat = "n2"
        Me.curNettobeitrag.Precision = 2
        Me.curNettobeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNettobeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curNettobeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNettobeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNettobeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curNettobeitrag.Properties.Appearance.Options.UseFont = True
        Me.curNettobeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curNettobeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curNettobeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNettobeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curNettobeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNettobeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNettobeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNettobeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNettobeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNettobeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNettobeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNettobeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNettobeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNettobeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNettobeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNettobeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curNettobeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNettobeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNettobeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNettobeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNettobeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNettobeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNettobeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNettobeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNettobeitrag.Properties.AutoHeight = False
        Me.curNettobeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNettobeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNettobeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNettobeitrag.Properties.ReadOnly = True
        Me.curNettobeitrag.Round1000 = False
        Me.curNettobeitrag.ShowErrorMsg = True
        Me.curNettobeitrag.ShowZeroValue = False
        Me.curNettobeitrag.Size = New System.Drawing.Size(90, 25)
        Me.curNettobeitrag.TabIndex = 34
        Me.curNettobeitrag.TabStop = False
        '
        'unitDauernachlass
        '
        Me.unitDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitDauernachlass.Location = New System.Drawing.Point(399, 169)
        Me.unitDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitDauernachlass.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.unitDauernachlass.Name = "unitDauernachlass"
        Me.unitDauernachlass.Size = New System.Drawing.Size(13, 14)
        Me.unitDauernachlass.TabIndex = 30
        Me.unitDauernachlass.Text = "%"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(63, 238)
        Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(104, 14)
        Me.LabelControl1.TabIndex = 9
        Me.LabelControl1.Text = "Zwischensumme"
        Me.LabelControl1.Visible = False
        '
        'curBruttobeitrag
        '
        Me.curBruttobeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttobeitrag.EditValue = ""
        Me.curBruttobeitrag.Fehlermeldung = Nothing
        Me.curBruttobeitrag.HideValueByDisabling = False
        Me.curBruttobeitrag.IsError = False
        Me.curBruttobeitrag.IsPflichtfeld = False
        Me.curBruttobeitrag.IsReadOnly = True
        Me.curBruttobeitrag.KillValueByDisabling = True
        Me.curBruttobeitrag.Location = New System.Drawing.Point(815, 164)
        Me.curBruttobeitrag.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttobeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttobeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttobeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttobeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttobeitrag.Name = "curBruttobeitrag"
        Me.curBruttobeitrag.NullByDisabled = True
        Me.curBruttobeitrag.NumericFormat = "n2"
        Me.curBruttobeitrag.Precision = 2
        Me.curBruttobeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttobeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBruttobeitrag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.2!, System.Drawing.FontStyle.Bold)
        Me.curBruttobeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curBruttobeitrag.Properties.Appearance.Options.UseFont = True
        Me.curBruttobeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttobeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttobeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBruttobeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttobeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBruttobeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttobeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttobeitrag.Properties.AutoHeight = False
        Me.curBruttobeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBruttobeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttobeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttobeitrag.Properties.ReadOnly = True
        Me.curBruttobeitrag.Round1000 = False
        Me.curBruttobeitrag.ShowErrorMsg = True
        Me.curBruttobeitrag.ShowZeroValue = False
        Me.curBruttobeitrag.Size = New System.Drawing.Size(90, 25)
        Me.curBruttobeitrag.TabIndex = 37
        Me.curBruttobeitrag.TabStop = False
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
        Me.curBündelnachlass.Location = New System.Drawing.Point(439, 98)
        Me.curBündelnachlass.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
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
        'lblBruttobeitrag
        '
        Me.lblBruttobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBruttobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttobeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttobeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBruttobeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBruttobeitrag.Location = New System.Drawing.Point(565, 169)
        Me.lblBruttobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttobeitrag.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBruttobeitrag.Name = "lblBruttobeitrag"
        Me.lblBruttobeitrag.Size = New System.Drawing.Size(131, 14)
        Me.lblBruttobeitrag.TabIndex = 36
        Me.lblBruttobeitrag.Text = "Jahresbruttobeitrag"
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
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(98, 14)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "Bündelnachlass"
        '
        'lblZwischensumme2
        '
        Me.lblZwischensumme2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblZwischensumme2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZwischensumme2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZwischensumme2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblZwischensumme2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblZwischensumme2.Location = New System.Drawing.Point(63, 302)
        Me.lblZwischensumme2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZwischensumme2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZwischensumme2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblZwischensumme2.Name = "lblZwischensumme2"
        Me.lblZwischensumme2.Size = New System.Drawing.Size(104, 14)
        Me.lblZwischensumme2.TabIndex = 25
        Me.lblZwischensumme2.Text = "Zwischensumme"
        Me.lblZwischensumme2.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Location = New System.Drawing.Point(399, 103)
        Me.LabelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "%"
        '
        'curZwischensumme2
        '
        Me.curZwischensumme2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme2.EditValue = ""
        Me.curZwischensumme2.Fehlermeldung = Nothing
        Me.curZwischensumme2.HideValueByDisabling = False
        Me.curZwischensumme2.IsError = False
        Me.curZwischensumme2.IsPflichtfeld = False
        Me.curZwischensumme2.IsReadOnly = True
        Me.curZwischensumme2.KillValueByDisabling = True
        Me.curZwischensumme2.Location = New System.Drawing.Point(296, 297)
        Me.curZwischensumme2.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curZwischensumme2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curZwischensumme2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curZwischensumme2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curZwischensumme2.Name = "curZwischensumme2"
        Me.curZwischensumme2.NullByDisabled = True
        Me.curZwischensumme2.NumericFormat = "n2"
        Me.curZwischensumme2.Precision = 2
        Me.curZwischensumme2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curZwischensumme2.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curZwischensumme2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.Appearance.Options.UseBackColor = True
        Me.curZwischensumme2.Properties.Appearance.Options.UseFont = True
        Me.curZwischensumme2.Properties.Appearance.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.Appearance.Options.UseTextOptions = True
        Me.curZwischensumme2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curZwischensumme2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme2.Properties.AutoHeight = False
        Me.curZwischensumme2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curZwischensumme2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curZwischensumme2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curZwischensumme2.Properties.ReadOnly = True
        Me.curZwischensumme2.Round1000 = False
        Me.curZwischensumme2.ShowErrorMsg = True
        Me.curZwischensumme2.ShowZeroValue = False
        Me.curZwischensumme2.Size = New System.Drawing.Size(120, 25)
        Me.curZwischensumme2.TabIndex = 26
        Me.curZwischensumme2.TabStop = False
        Me.curZwischensumme2.Visible = False
        '
        'grp03Zusatzrisiken
        '
        Me.grp03Zusatzrisiken.AktivesPanel = True
        Me.grp03Zusatzrisiken.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp03Zusatzrisiken.Appearance.BorderColor = globalLayout.BORDER_COLOR
    End Sub

End Class

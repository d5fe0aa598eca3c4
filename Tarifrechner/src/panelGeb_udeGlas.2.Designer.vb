Partial Class panelGebäudeGlas
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'perSondernachlass
        '
        Me.perSondernachlass.Margin = New System.Windows.Forms.Padding(16, 4, 4, 4)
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
        Me.perSondernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSondernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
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
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(294, 180)
        Me.LabelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "%"
        Me.LabelControl3.Visible = False
        '
        'unitSondernachlass
        '
        Me.unitSondernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitSondernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitSondernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitSondernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitSondernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitSondernachlass.Location = New System.Drawing.Point(271, 37)
        Me.unitSondernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitSondernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitSondernachlass.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitSondernachlass.Name = "unitSondernachlass"
        Me.unitSondernachlass.Size = New System.Drawing.Size(13, 14)
        Me.unitSondernachlass.TabIndex = 2
        Me.unitSondernachlass.Text = "%"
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
        Me.curNettobeitrag.Location = New System.Drawing.Point(793, 32)
        Me.curNettobeitrag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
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
        Me.curNettobeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.curNettobeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.curNettobeitrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curNettobeitrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNettobeitrag.Properties.EditFormat.FormatString = "c2"
        Me.curNettobeitrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNettobeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNettobeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNettobeitrag.Properties.ReadOnly = True
        Me.curNettobeitrag.Round1000 = False
        Me.curNettobeitrag.ShowErrorMsg = True
        Me.curNettobeitrag.ShowZeroValue = False
        Me.curNettobeitrag.Size = New System.Drawing.Size(80, 25)
        Me.curNettobeitrag.TabIndex = 34
        Me.curNettobeitrag.TabStop = False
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
        Me.curSondernachlass.Location = New System.Drawing.Point(115, 116)
        Me.curSondernachlass.Margin = New System.Windows.Forms.Padding(4, 7, 4, 4)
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
        Me.curSondernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSondernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSondernachlass.Properties.AutoHeight = False
        Me.curSondernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curSondernachlass.Properties.DisplayFormat.FormatString = "c2"
        Me.curSondernachlass.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curSondernachlass.Properties.EditFormat.FormatString = "c2"
        Me.curSondernachlass.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curSondernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSondernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSondernachlass.Properties.ReadOnly = True
        Me.curSondernachlass.Round1000 = False
        Me.curSondernachlass.ShowErrorMsg = True
        Me.curSondernachlass.ShowZeroValue = False
        Me.curSondernachlass.Size = New System.Drawing.Size(120, 25)
        Me.curSondernachlass.TabIndex = 7
        Me.curSondernachlass.TabStop = False
        Me.curSondernachlass.Visible = False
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
        Me.curDauernachlass.Location = New System.Drawing.Point(318, 239)
        Me.curDauernachlass.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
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
        Me.curDauernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curDauernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curDauernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curDauernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curDauernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curDauernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curDauernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.curDauernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curDauernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curDauernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curDauernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curDauernachlass.Properties.AutoHeight = False
        Me.curDauernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curDauernachlass.Properties.DisplayFormat.FormatString = "c2"
        Me.curDauernachlass.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curDauernachlass.Properties.EditFormat.FormatString = "c2"
        Me.curDauernachlass.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curDauernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curDauernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curDauernachlass.Properties.ReadOnly = True
        Me.curDauernachlass.Round1000 = False
        Me.curDauernachlass.ShowErrorMsg = True
        Me.curDauernachlass.ShowZeroValue = False
        Me.curDauernachlass.Size = New System.Drawing.Size(90, 25)
        Me.curDauernachlass.TabIndex = 31
        Me.curDauernachlass.TabStop = False
        Me.curDauernachlass.Visible = False
        '
        'lblBruttobeitrag
        '
        Me.lblBruttobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBruttobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttobeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttobeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBruttobeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttobeitrag.Location = New System.Drawing.Point(550, 70)
        Me.lblBruttobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttobeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBruttobeitrag.Name = "lblBruttobeitrag"
        Me.lblBruttobeitrag.Size = New System.Drawing.Size(131, 14)
        Me.lblBruttobeitrag.TabIndex = 36
        Me.lblBruttobeitrag.Text = "Jahresbruttobeitrag"
        '
        'unitDauernachlass
        '
        Me.unitDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitDauernachlass.Location = New System.Drawing.Point(294, 244)
        Me.unitDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitDauernachlass.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitDauernachlass.Name = "unitDauernachlass"
        Me.unitDauernachlass.Size = New System.Drawing.Size(13, 14)
        Me.unitDauernachlass.TabIndex = 30
        Me.unitDauernachlass.Text = "%"
        Me.unitDauernachlass.Visible = False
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
        Me.perDauernachlass.Location = New System.Drawing.Point(225, 239)
        Me.perDauernachlass.Margin = New System.Windows.Forms.Padding(16, 4, 4, 4)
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
        Me.perDauernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.perDauernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.perDauernachlass.Size = New System.Drawing.Size(65, 25)
        Me.perDauernachlass.TabIndex = 29
        Me.perDauernachlass.TabStop = False
        Me.perDauernachlass.Visible = False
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
        Me.curBruttobeitrag.Location = New System.Drawing.Point(793, 64)
        Me.curBruttobeitrag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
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
        Me.curBruttobeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.curBruttobeitrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curBruttobeitrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBruttobeitrag.Properties.EditFormat.FormatString = "c2"
        Me.curBruttobeitrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBruttobeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttobeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttobeitrag.Properties.ReadOnly = True
        Me.curBruttobeitrag.Round1000 = False
        Me.curBruttobeitrag.ShowErrorMsg = True
        Me.curBruttobeitrag.ShowZeroValue = False
        Me.curBruttobeitrag.Size = New System.Drawing.Size(80, 25)
        Me.curBruttobeitrag.TabIndex = 37
        Me.curBruttobeitrag.TabStop = False
        '
        'lblNettobeitrag
        '
        Me.lblNettobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblNettobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblNettobeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblNettobeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblNettobeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNettobeitrag.Location = New System.Drawing.Point(550, 38)
        Me.lblNettobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblNettobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblNettobeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblNettobeitrag.Name = "lblNettobeitrag"
        Me.lblNettobeitrag.Size = New System.Drawing.Size(120, 14)
        Me.lblNettobeitrag.TabIndex = 33
        Me.lblNettobeitrag.Text = "Jahresnettobeitrag"
        '
        'lblDauernachlass
        '
        Me.lblDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDauernachlass.Location = New System.Drawing.Point(85, 245)
        Me.lblDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDauernachlass.Margin = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.lblDauernachlass.Name = "lblDauernachlass"
        Me.lblDauernachlass.Size = New System.Drawing.Size(93, 14)
        Me.lblDauernachlass.TabIndex = 28
        Me.lblDauernachlass.Text = "Dauernachlass"
        Me.lblDauernachlass.Visible = False
        '
        'grp06Selbstbehalt
        '
        Me.grp06Selbstbehalt.AktivesPanel = False
        Me.grp06Selbstbehalt.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp06Selbstbehalt.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp06Selbstbehalt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp06Selbstbehalt.Appearance.Options.UseBackColor = True
        Me.grp06Selbstbehalt.Appearance.Options.UseBorderColor = True
        Me.grp06Selbstbehalt.Appearance.Options.UseFont = True
        Me.grp06Selbstbehalt.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp06Selbstbehalt.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp06Selbstbehalt.AppearanceCaption.Options.UseFont = True
        Me.grp06Selbstbehalt.AppearanceCaption.Options.UseForeColor = True
        Me.grp06Selbstbehalt.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp06Selbstbehalt.Controls.Add(Me.lblGlasSBBetrag)
        Me.grp06Selbstbehalt.Controls.Add(Me.GenLabelEUR35)
        Me.grp06Selbstbehalt.Controls.Add(Me.perGlasSB)
        Me.grp06Selbstbehalt.Controls.Add(Me.cmbGlasSB)
        Me.grp06Selbstbehalt.Controls.Add(Me.curGlasSBBetrag)
        Me.grp06Selbstbehalt.Controls.Add(Me.unitGlasSB)
    End Sub

End Class

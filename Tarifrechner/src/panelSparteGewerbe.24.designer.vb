Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Quelltext-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        '
        'perCalc_Rabatt4_ED
        '
        Me.perCalc_Rabatt4_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt4_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt4_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Rabatt4_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Rabatt4_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Rabatt4_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Rabatt4_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Rabatt4_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Rabatt4_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt4_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt4_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Rabatt4_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Rabatt4_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Rabatt4_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Rabatt4_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Rabatt4_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt4_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt4_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Rabatt4_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Rabatt4_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt4_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Rabatt4_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Rabatt4_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Rabatt4_ED.Properties.AutoHeight = False
        Me.perCalc_Rabatt4_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_Rabatt4_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Rabatt4_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Rabatt4_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Rabatt4_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Rabatt4_ED.Properties.ReadOnly = True
        Me.perCalc_Rabatt4_ED.Round1000 = False
        Me.perCalc_Rabatt4_ED.ShowErrorMsg = True
        Me.perCalc_Rabatt4_ED.ShowZeroValue = False
        Me.perCalc_Rabatt4_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Rabatt4_ED.TabIndex = 11
        Me.perCalc_Rabatt4_ED.TabStop = False
        '
        'unitCalc_Rabatt3_ED
        '
        Me.unitCalc_Rabatt3_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Rabatt3_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Rabatt3_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Rabatt3_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Rabatt3_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Rabatt3_ED.Location = New System.Drawing.Point(524, 116)
        Me.unitCalc_Rabatt3_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Rabatt3_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Rabatt3_ED.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Rabatt3_ED.Name = "unitCalc_Rabatt3_ED"
        Me.unitCalc_Rabatt3_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Rabatt3_ED.TabIndex = 9
        Me.unitCalc_Rabatt3_ED.Text = "%"
        '
        'perCalc_Rabatt3_ED
        '
        Me.perCalc_Rabatt3_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Rabatt3_ED.EditValue = ""
        Me.perCalc_Rabatt3_ED.Fehlermeldung = Nothing
        Me.perCalc_Rabatt3_ED.HideValueByDisabling = False
        Me.perCalc_Rabatt3_ED.IsError = False
        Me.perCalc_Rabatt3_ED.IsPflichtfeld = False
        Me.perCalc_Rabatt3_ED.IsReadOnly = True
        Me.perCalc_Rabatt3_ED.KillValueByDisabling = True
        Me.perCalc_Rabatt3_ED.Location = New System.Drawing.Point(460, 111)
        Me.perCalc_Rabatt3_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Rabatt3_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Rabatt3_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Rabatt3_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Rabatt3_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Rabatt3_ED.Name = "perCalc_Rabatt3_ED"
        Me.perCalc_Rabatt3_ED.NullByDisabled = True
        Me.perCalc_Rabatt3_ED.NumericFormat = "n1"
        Me.perCalc_Rabatt3_ED.Precision = 1
        Me.perCalc_Rabatt3_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Rabatt3_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Rabatt3_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt3_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt3_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Rabatt3_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Rabatt3_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Rabatt3_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Rabatt3_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Rabatt3_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Rabatt3_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt3_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt3_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Rabatt3_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Rabatt3_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Rabatt3_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Rabatt3_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Rabatt3_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt3_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt3_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Rabatt3_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Rabatt3_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt3_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Rabatt3_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Rabatt3_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Rabatt3_ED.Properties.AutoHeight = False
        Me.perCalc_Rabatt3_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_Rabatt3_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Rabatt3_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Rabatt3_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Rabatt3_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Rabatt3_ED.Properties.ReadOnly = True
        Me.perCalc_Rabatt3_ED.Round1000 = False
        Me.perCalc_Rabatt3_ED.ShowErrorMsg = True
        Me.perCalc_Rabatt3_ED.ShowZeroValue = False
        Me.perCalc_Rabatt3_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Rabatt3_ED.TabIndex = 8
        Me.perCalc_Rabatt3_ED.TabStop = False
        '
        'unitCalc_Rabatt2_ED
        '
        Me.unitCalc_Rabatt2_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Rabatt2_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Rabatt2_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Rabatt2_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Rabatt2_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Rabatt2_ED.Location = New System.Drawing.Point(524, 84)
        Me.unitCalc_Rabatt2_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Rabatt2_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Rabatt2_ED.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Rabatt2_ED.Name = "unitCalc_Rabatt2_ED"
        Me.unitCalc_Rabatt2_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Rabatt2_ED.TabIndex = 6
        Me.unitCalc_Rabatt2_ED.Text = "%"
        '
        'perCalc_Rabatt2_ED
        '
        Me.perCalc_Rabatt2_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Rabatt2_ED.EditValue = ""
        Me.perCalc_Rabatt2_ED.Fehlermeldung = Nothing
        Me.perCalc_Rabatt2_ED.HideValueByDisabling = False
        Me.perCalc_Rabatt2_ED.IsError = False
        Me.perCalc_Rabatt2_ED.IsPflichtfeld = False
        Me.perCalc_Rabatt2_ED.IsReadOnly = True
        Me.perCalc_Rabatt2_ED.KillValueByDisabling = True
        Me.perCalc_Rabatt2_ED.Location = New System.Drawing.Point(460, 79)
        Me.perCalc_Rabatt2_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Rabatt2_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Rabatt2_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Rabatt2_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Rabatt2_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Rabatt2_ED.Name = "perCalc_Rabatt2_ED"
        Me.perCalc_Rabatt2_ED.NullByDisabled = True
        Me.perCalc_Rabatt2_ED.NumericFormat = "n1"
        Me.perCalc_Rabatt2_ED.Precision = 1
        Me.perCalc_Rabatt2_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Rabatt2_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Rabatt2_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt2_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt2_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Rabatt2_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Rabatt2_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Rabatt2_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Rabatt2_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Rabatt2_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Rabatt2_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt2_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt2_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Rabatt2_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Rabatt2_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Rabatt2_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Rabatt2_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Rabatt2_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt2_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt2_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Rabatt2_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Rabatt2_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt2_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Rabatt2_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Rabatt2_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Rabatt2_ED.Properties.AutoHeight = False
        Me.perCalc_Rabatt2_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_Rabatt2_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Rabatt2_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Rabatt2_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Rabatt2_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Rabatt2_ED.Properties.ReadOnly = True
        Me.perCalc_Rabatt2_ED.Round1000 = False
        Me.perCalc_Rabatt2_ED.ShowErrorMsg = True
        Me.perCalc_Rabatt2_ED.ShowZeroValue = False
        Me.perCalc_Rabatt2_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Rabatt2_ED.TabIndex = 5
        Me.perCalc_Rabatt2_ED.TabStop = False
        '
        'unitCalc_Rabatt1_ED
        '
        Me.unitCalc_Rabatt1_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Rabatt1_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Rabatt1_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Rabatt1_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Rabatt1_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Rabatt1_ED.Location = New System.Drawing.Point(524, 52)
        Me.unitCalc_Rabatt1_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Rabatt1_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Rabatt1_ED.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Rabatt1_ED.Name = "unitCalc_Rabatt1_ED"
        Me.unitCalc_Rabatt1_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Rabatt1_ED.TabIndex = 3
        Me.unitCalc_Rabatt1_ED.Text = "%"
        '
        'perCalc_Rabatt1_ED
        '
        Me.perCalc_Rabatt1_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Rabatt1_ED.EditValue = ""
        Me.perCalc_Rabatt1_ED.Fehlermeldung = Nothing
        Me.perCalc_Rabatt1_ED.HideValueByDisabling = False
        Me.perCalc_Rabatt1_ED.IsError = False
        Me.perCalc_Rabatt1_ED.IsPflichtfeld = False
        Me.perCalc_Rabatt1_ED.IsReadOnly = True
        Me.perCalc_Rabatt1_ED.KillValueByDisabling = True
        Me.perCalc_Rabatt1_ED.Location = New System.Drawing.Point(460, 47)
        Me.perCalc_Rabatt1_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Rabatt1_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Rabatt1_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Rabatt1_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Rabatt1_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Rabatt1_ED.Name = "perCalc_Rabatt1_ED"
        Me.perCalc_Rabatt1_ED.NullByDisabled = True
        Me.perCalc_Rabatt1_ED.NumericFormat = "n1"
        Me.perCalc_Rabatt1_ED.Precision = 1
        Me.perCalc_Rabatt1_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Rabatt1_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Rabatt1_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt1_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt1_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Rabatt1_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Rabatt1_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Rabatt1_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Rabatt1_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Rabatt1_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt1_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt1_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Rabatt1_ED.Properties.AutoHeight = False
        Me.perCalc_Rabatt1_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_Rabatt1_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Rabatt1_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Rabatt1_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Rabatt1_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Rabatt1_ED.Properties.ReadOnly = True
        Me.perCalc_Rabatt1_ED.Round1000 = False
        Me.perCalc_Rabatt1_ED.ShowErrorMsg = True
        Me.perCalc_Rabatt1_ED.ShowZeroValue = False
        Me.perCalc_Rabatt1_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Rabatt1_ED.TabIndex = 2
        Me.perCalc_Rabatt1_ED.TabStop = False
        '
        'lblCalc_5_ED
        '
        Me.lblCalc_5_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_5_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_5_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_5_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_5_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_5_ED.Location = New System.Drawing.Point(460, 27)
        Me.lblCalc_5_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_5_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_5_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_5_ED.Name = "lblCalc_5_ED"
        Me.lblCalc_5_ED.Size = New System.Drawing.Size(17, 14)
        Me.lblCalc_5_ED.TabIndex = 1
        Me.lblCalc_5_ED.Text = "ED"
        Me.lblCalc_5_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'chkCalc_Rabatt6_ED
        '
        Me.chkCalc_Rabatt6_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt6_ED.IsError = False
        Me.chkCalc_Rabatt6_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt6_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt6_ED.Location = New System.Drawing.Point(9, 209)
        Me.chkCalc_Rabatt6_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt6_ED.Name = "chkCalc_Rabatt6_ED"
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt6_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt6_ED.Properties.Caption = "Teilweise Überwachung"
        Me.chkCalc_Rabatt6_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt6_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt6_ED.Size = New System.Drawing.Size(172, 19)
        Me.chkCalc_Rabatt6_ED.TabIndex = 16
        Me.chkCalc_Rabatt6_ED.Tag = "Save"
        '
        'chkCalc_Rabatt5_ED
        '
        Me.chkCalc_Rabatt5_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt5_ED.IsError = False
        Me.chkCalc_Rabatt5_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt5_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt5_ED.Location = New System.Drawing.Point(9, 177)
        Me.chkCalc_Rabatt5_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt5_ED.Name = "chkCalc_Rabatt5_ED"
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt5_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt5_ED.Properties.Caption = "Mehrere Überwachungsmaßnahmen"
        Me.chkCalc_Rabatt5_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt5_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt5_ED.Size = New System.Drawing.Size(250, 19)
        Me.chkCalc_Rabatt5_ED.TabIndex = 13
        Me.chkCalc_Rabatt5_ED.Tag = "Save"
        '
        'chkCalc_Rabatt4_ED
        '
        Me.chkCalc_Rabatt4_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt4_ED.IsError = False
        Me.chkCalc_Rabatt4_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt4_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt4_ED.Location = New System.Drawing.Point(9, 145)
        Me.chkCalc_Rabatt4_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt4_ED.Name = "chkCalc_Rabatt4_ED"
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt4_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt4_ED.Properties.Caption = "Meldeanlage einschl. Postmietleitung/Polizeinotruf"
        Me.chkCalc_Rabatt4_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt4_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt4_ED.Size = New System.Drawing.Size(339, 19)
        Me.chkCalc_Rabatt4_ED.TabIndex = 10
        Me.chkCalc_Rabatt4_ED.Tag = "Save"
        '
        'chkCalc_Rabatt3_ED
        '
        Me.chkCalc_Rabatt3_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt3_ED.IsError = False
        Me.chkCalc_Rabatt3_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt3_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt3_ED.Location = New System.Drawing.Point(9, 113)
        Me.chkCalc_Rabatt3_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt3_ED.Name = "chkCalc_Rabatt3_ED"
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.Options.UseFont = True
    End Sub
End Class

Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteLandwirtschaftEDLWST))
        '
        'cmbCalcSB_ED
        '
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalcSB_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_ED.Properties.AutoHeight = False
        Me.cmbCalcSB_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalcSB_ED.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCalcSB_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalcSB_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalcSB_ED.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCalcSB_ED.ShowErrorMsg = True
        Me.cmbCalcSB_ED.Size = New System.Drawing.Size(80, 25)
        Me.cmbCalcSB_ED.TabIndex = 2
        Me.cmbCalcSB_ED.Tag = "Save"
        '
        'unitCalcSB_ST
        '
        Me.unitCalcSB_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalcSB_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalcSB_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalcSB_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalcSB_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalcSB_ST.Location = New System.Drawing.Point(684, 84)
        Me.unitCalcSB_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalcSB_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalcSB_ST.Name = "unitCalcSB_ST"
        Me.unitCalcSB_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalcSB_ST.TabIndex = 13
        Me.unitCalcSB_ST.Text = "%"
        '
        'perCalcSB_ST
        '
        Me.perCalcSB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_ST.EditValue = ""
        Me.perCalcSB_ST.Fehlermeldung = Nothing
        Me.perCalcSB_ST.HideValueByDisabling = False
        Me.perCalcSB_ST.IsError = False
        Me.perCalcSB_ST.IsPflichtfeld = False
        Me.perCalcSB_ST.IsReadOnly = True
        Me.perCalcSB_ST.KillValueByDisabling = True
        Me.perCalcSB_ST.Location = New System.Drawing.Point(620, 79)
        Me.perCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalcSB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalcSB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalcSB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalcSB_ST.Name = "perCalcSB_ST"
        Me.perCalcSB_ST.NullByDisabled = True
        Me.perCalcSB_ST.NumericFormat = "n0"
        Me.perCalcSB_ST.Precision = 0
        Me.perCalcSB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalcSB_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalcSB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalcSB_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalcSB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalcSB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalcSB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_ST.Properties.AutoHeight = False
        Me.perCalcSB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalcSB_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalcSB_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalcSB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalcSB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalcSB_ST.Properties.ReadOnly = True
        Me.perCalcSB_ST.Round1000 = False
        Me.perCalcSB_ST.ShowErrorMsg = True
        Me.perCalcSB_ST.ShowZeroValue = False
        Me.perCalcSB_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalcSB_ST.TabIndex = 12
        Me.perCalcSB_ST.TabStop = False
        '
        'unitCalcSB_LW
        '
        Me.unitCalcSB_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalcSB_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalcSB_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalcSB_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalcSB_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalcSB_LW.Location = New System.Drawing.Point(564, 84)
        Me.unitCalcSB_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalcSB_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalcSB_LW.Name = "unitCalcSB_LW"
        Me.unitCalcSB_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalcSB_LW.TabIndex = 11
        Me.unitCalcSB_LW.Text = "%"
        '
        'perCalcSB_LW
        '
        Me.perCalcSB_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_LW.EditValue = ""
        Me.perCalcSB_LW.Fehlermeldung = Nothing
        Me.perCalcSB_LW.HideValueByDisabling = False
        Me.perCalcSB_LW.IsError = False
        Me.perCalcSB_LW.IsPflichtfeld = False
        Me.perCalcSB_LW.IsReadOnly = True
        Me.perCalcSB_LW.KillValueByDisabling = True
        Me.perCalcSB_LW.Location = New System.Drawing.Point(500, 79)
        Me.perCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalcSB_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalcSB_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalcSB_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalcSB_LW.Name = "perCalcSB_LW"
        Me.perCalcSB_LW.NullByDisabled = True
        Me.perCalcSB_LW.NumericFormat = "n0"
        Me.perCalcSB_LW.Precision = 0
        Me.perCalcSB_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalcSB_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalcSB_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalcSB_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalcSB_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalcSB_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalcSB_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_LW.Properties.AutoHeight = False
        Me.perCalcSB_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalcSB_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalcSB_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalcSB_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalcSB_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalcSB_LW.Properties.ReadOnly = True
        Me.perCalcSB_LW.Round1000 = False
        Me.perCalcSB_LW.ShowErrorMsg = True
        Me.perCalcSB_LW.ShowZeroValue = False
        Me.perCalcSB_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalcSB_LW.TabIndex = 10
        Me.perCalcSB_LW.TabStop = False
        '
        'unitCalcSB_ED
        '
        Me.unitCalcSB_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalcSB_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalcSB_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalcSB_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalcSB_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalcSB_ED.Location = New System.Drawing.Point(444, 84)
        Me.unitCalcSB_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalcSB_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalcSB_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalcSB_ED.Name = "unitCalcSB_ED"
        Me.unitCalcSB_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalcSB_ED.TabIndex = 9
        Me.unitCalcSB_ED.Text = "%"
        '
        'perCalcSB_ED
        '
        Me.perCalcSB_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_ED.EditValue = ""
        Me.perCalcSB_ED.Fehlermeldung = Nothing
        Me.perCalcSB_ED.HideValueByDisabling = False
        Me.perCalcSB_ED.IsError = False
        Me.perCalcSB_ED.IsPflichtfeld = False
        Me.perCalcSB_ED.IsReadOnly = True
        Me.perCalcSB_ED.KillValueByDisabling = True
        Me.perCalcSB_ED.Location = New System.Drawing.Point(380, 79)
        Me.perCalcSB_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalcSB_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalcSB_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalcSB_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalcSB_ED.Name = "perCalcSB_ED"
        Me.perCalcSB_ED.NullByDisabled = True
        Me.perCalcSB_ED.NumericFormat = "n0"
        Me.perCalcSB_ED.Precision = 0
        Me.perCalcSB_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalcSB_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalcSB_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalcSB_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalcSB_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalcSB_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalcSB_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalcSB_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalcSB_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalcSB_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalcSB_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalcSB_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_ED.Properties.AutoHeight = False
        Me.perCalcSB_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalcSB_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalcSB_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalcSB_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalcSB_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalcSB_ED.Properties.ReadOnly = True
        Me.perCalcSB_ED.Round1000 = False
        Me.perCalcSB_ED.ShowErrorMsg = True
        Me.perCalcSB_ED.ShowZeroValue = False
        Me.perCalcSB_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalcSB_ED.TabIndex = 8
        Me.perCalcSB_ED.TabStop = False
        '
        'lblCalcSBRabatt
        '
        Me.lblCalcSBRabatt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSBRabatt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSBRabatt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSBRabatt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSBRabatt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcSBRabatt.Location = New System.Drawing.Point(12, 87)
        Me.lblCalcSBRabatt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSBRabatt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSBRabatt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSBRabatt.Name = "lblCalcSBRabatt"
        Me.lblCalcSBRabatt.Size = New System.Drawing.Size(126, 14)
        Me.lblCalcSBRabatt.TabIndex = 7
        Me.lblCalcSBRabatt.Text = "Selbstbehalt-Rabatt"
        '
        'lblCalcSB_ST
        '
        Me.lblCalcSB_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSB_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSB_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSB_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSB_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcSB_ST.Location = New System.Drawing.Point(620, 27)
        Me.lblCalcSB_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSB_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSB_ST.Name = "lblCalcSB_ST"
        Me.lblCalcSB_ST.Size = New System.Drawing.Size(15, 14)
        Me.lblCalcSB_ST.TabIndex = 5
        Me.lblCalcSB_ST.Text = "ST"
        Me.lblCalcSB_ST.ToolTip = "Sturm/Hagel"
        '
        'lblCalcSelbstbehalt
        '
        Me.lblCalcSelbstbehalt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSelbstbehalt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSelbstbehalt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSelbstbehalt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSelbstbehalt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcSelbstbehalt.Location = New System.Drawing.Point(12, 52)
        Me.lblCalcSelbstbehalt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSelbstbehalt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSelbstbehalt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSelbstbehalt.Name = "lblCalcSelbstbehalt"
        Me.lblCalcSelbstbehalt.Size = New System.Drawing.Size(79, 14)
        Me.lblCalcSelbstbehalt.TabIndex = 0
        Me.lblCalcSelbstbehalt.Text = "Selbstbehalt"
        '
        'lblCalcSB_LW
        '
        Me.lblCalcSB_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSB_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSB_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSB_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSB_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcSB_LW.Location = New System.Drawing.Point(500, 27)
        Me.lblCalcSB_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSB_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSB_LW.Name = "lblCalcSB_LW"
        Me.lblCalcSB_LW.Size = New System.Drawing.Size(20, 14)
        Me.lblCalcSB_LW.TabIndex = 3
        Me.lblCalcSB_LW.Text = "LW"
        Me.lblCalcSB_LW.ToolTip = "Leitungswasser"
        '
        'lblCalcSB_ED
        '
        Me.lblCalcSB_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSB_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSB_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSB_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSB_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcSB_ED.Location = New System.Drawing.Point(380, 27)
        Me.lblCalcSB_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSB_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSB_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSB_ED.Name = "lblCalcSB_ED"
        Me.lblCalcSB_ED.Size = New System.Drawing.Size(17, 14)
        Me.lblCalcSB_ED.TabIndex = 1
        Me.lblCalcSB_ED.Text = "ED"
        Me.lblCalcSB_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'grp02_Gefahren
        '
        Me.grp02_Gefahren.AktivesPanel = False
        Me.grp02_Gefahren.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp02_Gefahren.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp02_Gefahren.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp02_Gefahren.Appearance.Options.UseBackColor = True
        Me.grp02_Gefahren.Appearance.Options.UseBorderColor = True
        Me.grp02_Gefahren.Appearance.Options.UseFont = True
        Me.grp02_Gefahren.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp02_Gefahren.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp02_Gefahren.AppearanceCaption.Options.UseFont = True
        Me.grp02_Gefahren.AppearanceCaption.Options.UseForeColor = True
        Me.grp02_Gefahren.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02_Gefahren.Controls.Add(Me.PictureBox27)
        Me.grp02_Gefahren.Controls.Add(Me.GenLabelEUR1)
        Me.grp02_Gefahren.Controls.Add(Me.GenLabelEUR5)
        Me.grp02_Gefahren.Controls.Add(Me.lblCalcMindestbeitrag)
        Me.grp02_Gefahren.Controls.Add(Me.curCalc_Min_LW)
        Me.grp02_Gefahren.Controls.Add(Me.chkCalc_Opt3_Elementar)
        Me.grp02_Gefahren.Controls.Add(Me.curCalc_Min_ED)
        Me.grp02_Gefahren.Enabled = False
        Me.grp02_Gefahren.Label = "Weitere Gefahren"
        Me.grp02_Gefahren.Location = New System.Drawing.Point(0, 346)
        Me.grp02_Gefahren.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02_Gefahren.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02_Gefahren.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02_Gefahren.Name = "grp02_Gefahren"
        Me.grp02_Gefahren.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02_Gefahren.Size = New System.Drawing.Size(944, 64)
        Me.grp02_Gefahren.TabIndex = 4
        Me.grp02_Gefahren.UseDisabledStatePainter = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(270, 34)
        Me.PictureBox27.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox27.TabIndex = 460
        Me.PictureBox27.TabStop = False
        Me.PictureBox27.Visible = False
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(669, 212)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR1.TabIndex = 23
        Me.GenLabelEUR1.Text = "€"
        Me.GenLabelEUR1.Visible = False
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR5.Location = New System.Drawing.Point(549, 212)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR5.TabIndex = 21
        Me.GenLabelEUR5.Text = "€"
        Me.GenLabelEUR5.Visible = False
        '
        'lblCalcMindestbeitrag
        '
        Me.lblCalcMindestbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcMindestbeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcMindestbeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcMindestbeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcMindestbeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcMindestbeitrag.Location = New System.Drawing.Point(16, 212)
        Me.lblCalcMindestbeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcMindestbeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcMindestbeitrag.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcMindestbeitrag.Name = "lblCalcMindestbeitrag"
        Me.lblCalcMindestbeitrag.Size = New System.Drawing.Size(94, 14)
        Me.lblCalcMindestbeitrag.TabIndex = 19
        Me.lblCalcMindestbeitrag.Text = "Mindestbeitrag"
        Me.lblCalcMindestbeitrag.Visible = False
        '
        'curCalc_Min_LW
        '
        Me.curCalc_Min_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Min_LW.EditValue = ""
        Me.curCalc_Min_LW.Fehlermeldung = Nothing
        Me.curCalc_Min_LW.HideValueByDisabling = False
        Me.curCalc_Min_LW.IsError = False
        Me.curCalc_Min_LW.IsPflichtfeld = False
        Me.curCalc_Min_LW.IsReadOnly = True
        Me.curCalc_Min_LW.KillValueByDisabling = True
        Me.curCalc_Min_LW.Location = New System.Drawing.Point(584, 207)
        Me.curCalc_Min_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_Min_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Min_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Min_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Min_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Min_LW.Name = "curCalc_Min_LW"
        Me.curCalc_Min_LW.NullByDisabled = True
        Me.curCalc_Min_LW.NumericFormat = "n2"
        Me.curCalc_Min_LW.Precision = 2
        Me.curCalc_Min_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Min_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Min_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Min_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Min_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Min_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Min_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Min_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_Min_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Min_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Min_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Min_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Min_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Min_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Min_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Min_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_Min_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Min_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Min_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Min_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Min_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Min_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Min_LW.Properties.AutoHeight = False
        Me.curCalc_Min_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_Min_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Min_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Min_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Min_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Min_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Min_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Min_LW.Properties.ReadOnly = True
        Me.curCalc_Min_LW.Round1000 = False
        Me.curCalc_Min_LW.ShowErrorMsg = True
        Me.curCalc_Min_LW.ShowZeroValue = False

    End Sub

End Class

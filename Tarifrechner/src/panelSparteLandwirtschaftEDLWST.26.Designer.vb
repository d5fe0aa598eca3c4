Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.bsCalc_GBS_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_GBS_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_ED.Properties.AutoHeight = False
        Me.bsCalc_GBS_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_GBS_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_ED.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_ED.Properties.ReadOnly = True
        Me.bsCalc_GBS_ED.Round1000 = False
        Me.bsCalc_GBS_ED.ShowErrorMsg = True
        Me.bsCalc_GBS_ED.ShowZeroValue = False
        Me.bsCalc_GBS_ED.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_ED.TabIndex = 9
        Me.bsCalc_GBS_ED.TabStop = False
        '
        'unitCalc_Zuschlag_ST
        '
        Me.unitCalc_Zuschlag_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag_ST.Location = New System.Drawing.Point(684, 148)
        Me.unitCalc_Zuschlag_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Zuschlag_ST.Name = "unitCalc_Zuschlag_ST"
        Me.unitCalc_Zuschlag_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag_ST.TabIndex = 30
        Me.unitCalc_Zuschlag_ST.Text = "%"
        '
        'perCalc_Zuschlag_LW
        '
        Me.perCalc_Zuschlag_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag_LW.EditValue = ""
        Me.perCalc_Zuschlag_LW.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag_LW.HideValueByDisabling = True
        Me.perCalc_Zuschlag_LW.IsError = False
        Me.perCalc_Zuschlag_LW.IsPflichtfeld = False
        Me.perCalc_Zuschlag_LW.IsReadOnly = False
        Me.perCalc_Zuschlag_LW.KillValueByDisabling = False
        Me.perCalc_Zuschlag_LW.Location = New System.Drawing.Point(500, 143)
        Me.perCalc_Zuschlag_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag_LW.Name = "perCalc_Zuschlag_LW"
        Me.perCalc_Zuschlag_LW.NullByDisabled = True
        Me.perCalc_Zuschlag_LW.NumericFormat = "n1"
        Me.perCalc_Zuschlag_LW.Precision = 1
        Me.perCalc_Zuschlag_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag_LW.Properties.AutoHeight = False
        Me.perCalc_Zuschlag_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Zuschlag_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag_LW.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Zuschlag_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag_LW.Round1000 = False
        Me.perCalc_Zuschlag_LW.ShowErrorMsg = True
        Me.perCalc_Zuschlag_LW.ShowZeroValue = False
        Me.perCalc_Zuschlag_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag_LW.TabIndex = 27
        Me.perCalc_Zuschlag_LW.Tag = "Save"
        '
        'unitCalc_Zuschlag_LW
        '
        Me.unitCalc_Zuschlag_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag_LW.Location = New System.Drawing.Point(564, 148)
        Me.unitCalc_Zuschlag_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Zuschlag_LW.Name = "unitCalc_Zuschlag_LW"
        Me.unitCalc_Zuschlag_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag_LW.TabIndex = 28
        Me.unitCalc_Zuschlag_LW.Text = "%"
        '
        'unitCalc_Zuschlag_ED
        '
        Me.unitCalc_Zuschlag_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag_ED.Location = New System.Drawing.Point(444, 148)
        Me.unitCalc_Zuschlag_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag_ED.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Zuschlag_ED.Name = "unitCalc_Zuschlag_ED"
        Me.unitCalc_Zuschlag_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag_ED.TabIndex = 26
        Me.unitCalc_Zuschlag_ED.Text = "%"
        '
        'perCalc_Zuschlag_ED
        '
        Me.perCalc_Zuschlag_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag_ED.EditValue = ""
        Me.perCalc_Zuschlag_ED.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag_ED.HideValueByDisabling = True
        Me.perCalc_Zuschlag_ED.IsError = False
        Me.perCalc_Zuschlag_ED.IsPflichtfeld = False
        Me.perCalc_Zuschlag_ED.IsReadOnly = False
        Me.perCalc_Zuschlag_ED.KillValueByDisabling = False
        Me.perCalc_Zuschlag_ED.Location = New System.Drawing.Point(380, 143)
        Me.perCalc_Zuschlag_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag_ED.Name = "perCalc_Zuschlag_ED"
        Me.perCalc_Zuschlag_ED.NullByDisabled = True
        Me.perCalc_Zuschlag_ED.NumericFormat = "n1"
        Me.perCalc_Zuschlag_ED.Precision = 1
        Me.perCalc_Zuschlag_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag_ED.Properties.AutoHeight = False
        Me.perCalc_Zuschlag_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Zuschlag_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag_ED.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Zuschlag_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag_ED.Round1000 = False
        Me.perCalc_Zuschlag_ED.ShowErrorMsg = True
        Me.perCalc_Zuschlag_ED.ShowZeroValue = False
        Me.perCalc_Zuschlag_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag_ED.TabIndex = 25
        Me.perCalc_Zuschlag_ED.Tag = "Save"
        '
        'lblCalc_2_ST
        '
        Me.lblCalc_2_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_2_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_2_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_2_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_2_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_2_ST.Location = New System.Drawing.Point(620, 27)
        Me.lblCalc_2_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_2_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_2_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_2_ST.Name = "lblCalc_2_ST"
        Me.lblCalc_2_ST.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_2_ST.TabIndex = 10
        Me.lblCalc_2_ST.Text = "ST"
        Me.lblCalc_2_ST.ToolTip = "Sturm/Hagel"
        '
        'lblCalc_2_LW
        '
        Me.lblCalc_2_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_2_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_2_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_2_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_2_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_2_LW.Location = New System.Drawing.Point(500, 27)
        Me.lblCalc_2_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_2_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_2_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_2_LW.Name = "lblCalc_2_LW"
        Me.lblCalc_2_LW.Size = New System.Drawing.Size(20, 14)
        Me.lblCalc_2_LW.TabIndex = 7
        Me.lblCalc_2_LW.Text = "LW"
        Me.lblCalc_2_LW.ToolTip = "Leitungswasser"
        '
        'lblCalc_2_ED
        '
        Me.lblCalc_2_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_2_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_2_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_2_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_2_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_2_ED.Location = New System.Drawing.Point(380, 27)
        Me.lblCalc_2_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_2_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_2_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_2_ED.Name = "lblCalc_2_ED"
        Me.lblCalc_2_ED.Size = New System.Drawing.Size(17, 14)
        Me.lblCalc_2_ED.TabIndex = 4
        Me.lblCalc_2_ED.Text = "ED"
        Me.lblCalc_2_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'lblAbweichenderGrundbeitrag
        '
        Me.lblAbweichenderGrundbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblAbweichenderGrundbeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAbweichenderGrundbeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAbweichenderGrundbeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAbweichenderGrundbeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAbweichenderGrundbeitrag.Location = New System.Drawing.Point(12, 84)
        Me.lblAbweichenderGrundbeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAbweichenderGrundbeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAbweichenderGrundbeitrag.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAbweichenderGrundbeitrag.Name = "lblAbweichenderGrundbeitrag"
        Me.lblAbweichenderGrundbeitrag.Size = New System.Drawing.Size(210, 14)
        Me.lblAbweichenderGrundbeitrag.TabIndex = 0
        Me.lblAbweichenderGrundbeitrag.Text = "Abweichender Grundbeitragssatz"
        '
        'bsCalc_ABS_ST
        '
        Me.bsCalc_ABS_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_ST.EditValue = ""
        Me.bsCalc_ABS_ST.Fehlermeldung = Nothing
        Me.bsCalc_ABS_ST.HideValueByDisabling = True
        Me.bsCalc_ABS_ST.IsError = False
        Me.bsCalc_ABS_ST.IsPflichtfeld = False
        Me.bsCalc_ABS_ST.IsReadOnly = False
        Me.bsCalc_ABS_ST.KillValueByDisabling = False
        Me.bsCalc_ABS_ST.Location = New System.Drawing.Point(620, 79)
        Me.bsCalc_ABS_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ABS_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ABS_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ABS_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ABS_ST.Name = "bsCalc_ABS_ST"
        Me.bsCalc_ABS_ST.NullByDisabled = True
        Me.bsCalc_ABS_ST.NumericFormat = "n3"
        Me.bsCalc_ABS_ST.Precision = 3
        Me.bsCalc_ABS_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ABS_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ABS_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ABS_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ABS_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ABS_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_ST.Properties.AutoHeight = False
        Me.bsCalc_ABS_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc_ABS_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ABS_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ABS_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ABS_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ABS_ST.Round1000 = False
        Me.bsCalc_ABS_ST.ShowErrorMsg = True
        Me.bsCalc_ABS_ST.ShowZeroValue = False
        Me.bsCalc_ABS_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ABS_ST.TabIndex = 11
        Me.bsCalc_ABS_ST.Tag = "Save"
        '
        'unitCalc_ABS_ST
        '
        Me.unitCalc_ABS_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ABS_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ABS_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ABS_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_ABS_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_ABS_ST.Location = New System.Drawing.Point(684, 87)
        Me.unitCalc_ABS_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ABS_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ABS_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_ABS_ST.Name = "unitCalc_ABS_ST"
        Me.unitCalc_ABS_ST.Size = New System.Drawing.Size(20, 16)
        Me.unitCalc_ABS_ST.TabIndex = 12
        Me.unitCalc_ABS_ST.Text = Global.Microsoft.VisualBasic.ChrW(8240)
        '
        'bsCalc_ABS_LW
        '
        Me.bsCalc_ABS_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_LW.EditValue = ""
        Me.bsCalc_ABS_LW.Fehlermeldung = Nothing
        Me.bsCalc_ABS_LW.HideValueByDisabling = True
        Me.bsCalc_ABS_LW.IsError = False
        Me.bsCalc_ABS_LW.IsPflichtfeld = False
        Me.bsCalc_ABS_LW.IsReadOnly = False
        Me.bsCalc_ABS_LW.KillValueByDisabling = False
        Me.bsCalc_ABS_LW.Location = New System.Drawing.Point(500, 79)
        Me.bsCalc_ABS_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ABS_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ABS_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ABS_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ABS_LW.Name = "bsCalc_ABS_LW"
        Me.bsCalc_ABS_LW.NullByDisabled = True
        Me.bsCalc_ABS_LW.NumericFormat = "n3"
        Me.bsCalc_ABS_LW.Precision = 3
        Me.bsCalc_ABS_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ABS_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ABS_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ABS_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ABS_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ABS_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_LW.Properties.AutoHeight = False
        Me.bsCalc_ABS_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc_ABS_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ABS_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ABS_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ABS_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ABS_LW.Round1000 = False
        Me.bsCalc_ABS_LW.ShowErrorMsg = True
        Me.bsCalc_ABS_LW.ShowZeroValue = False
        Me.bsCalc_ABS_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ABS_LW.TabIndex = 8
        Me.bsCalc_ABS_LW.Tag = "Save"
        '
        'unitCalc_ABS_LW
        '
        Me.unitCalc_ABS_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ABS_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ABS_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ABS_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_ABS_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_ABS_LW.Location = New System.Drawing.Point(564, 87)
        Me.unitCalc_ABS_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ABS_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ABS_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_ABS_LW.Name = "unitCalc_ABS_LW"
        Me.unitCalc_ABS_LW.Size = New System.Drawing.Size(20, 16)
        Me.unitCalc_ABS_LW.TabIndex = 9
        Me.unitCalc_ABS_LW.Text = Global.Microsoft.VisualBasic.ChrW(8240)
        '
        'unitCalc_ABS_ED
        '
        Me.unitCalc_ABS_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ABS_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ABS_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ABS_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_ABS_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_ABS_ED.Location = New System.Drawing.Point(444, 87)
        Me.unitCalc_ABS_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ABS_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ABS_ED.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_ABS_ED.Name = "unitCalc_ABS_ED"
        Me.unitCalc_ABS_ED.Size = New System.Drawing.Size(20, 16)
        Me.unitCalc_ABS_ED.TabIndex = 6
        Me.unitCalc_ABS_ED.Text = Global.Microsoft.VisualBasic.ChrW(8240)
        '
        'bsCalc_ABS_ED
        '
        Me.bsCalc_ABS_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_ED.EditValue = ""
        Me.bsCalc_ABS_ED.Fehlermeldung = Nothing
        Me.bsCalc_ABS_ED.HideValueByDisabling = True
        Me.bsCalc_ABS_ED.IsError = False
        Me.bsCalc_ABS_ED.IsPflichtfeld = False
        Me.bsCalc_ABS_ED.IsReadOnly = False
        Me.bsCalc_ABS_ED.KillValueByDisabling = False
        Me.bsCalc_ABS_ED.Location = New System.Drawing.Point(380, 79)
        Me.bsCalc_ABS_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ABS_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ABS_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ABS_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ABS_ED.Name = "bsCalc_ABS_ED"
        Me.bsCalc_ABS_ED.NullByDisabled = True
        Me.bsCalc_ABS_ED.NumericFormat = "n3"
        Me.bsCalc_ABS_ED.Precision = 3
        Me.bsCalc_ABS_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ABS_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ED.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ABS_ED.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ABS_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ABS_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_ABS_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ABS_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ABS_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ABS_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ABS_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ABS_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ABS_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_ABS_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ABS_ED.Properties.AppearanceReadOnly.Options.UseFont = True

    End Sub

End Class

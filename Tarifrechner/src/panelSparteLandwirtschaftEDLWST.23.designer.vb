Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'unitCalc_Zuschlag2_ED
        '
        Me.unitCalc_Zuschlag2_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag2_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag2_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag2_ED.Location = New System.Drawing.Point(444, 52)
        Me.unitCalc_Zuschlag2_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag2_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag2_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag2_ED.Name = "unitCalc_Zuschlag2_ED"
        Me.unitCalc_Zuschlag2_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag2_ED.TabIndex = 11
        Me.unitCalc_Zuschlag2_ED.Text = "%"
        '
        'perCalc_Zuschlag2_ED
        '
        Me.perCalc_Zuschlag2_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag2_ED.EditValue = ""
        Me.perCalc_Zuschlag2_ED.Enabled = False
        Me.perCalc_Zuschlag2_ED.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag2_ED.HideValueByDisabling = True
        Me.perCalc_Zuschlag2_ED.IsError = False
        Me.perCalc_Zuschlag2_ED.IsPflichtfeld = False
        Me.perCalc_Zuschlag2_ED.IsReadOnly = False
        Me.perCalc_Zuschlag2_ED.KillValueByDisabling = False
        Me.perCalc_Zuschlag2_ED.Location = New System.Drawing.Point(380, 47)
        Me.perCalc_Zuschlag2_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag2_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag2_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag2_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag2_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag2_ED.Name = "perCalc_Zuschlag2_ED"
        Me.perCalc_Zuschlag2_ED.NullByDisabled = True
        Me.perCalc_Zuschlag2_ED.NumericFormat = "n1"
        Me.perCalc_Zuschlag2_ED.Precision = 1
        Me.perCalc_Zuschlag2_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag2_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag2_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag2_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag2_ED.Properties.AutoHeight = False
        Me.perCalc_Zuschlag2_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag2_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag2_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag2_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag2_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag2_ED.Round1000 = False
        Me.perCalc_Zuschlag2_ED.ShowErrorMsg = True
        Me.perCalc_Zuschlag2_ED.ShowZeroValue = False
        Me.perCalc_Zuschlag2_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag2_ED.TabIndex = 10
        Me.perCalc_Zuschlag2_ED.Tag = "Save"
        '
        'lblCalc_3_ED
        '
        Me.lblCalc_3_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_3_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_3_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_3_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_3_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_3_ED.Location = New System.Drawing.Point(380, 27)
        Me.lblCalc_3_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_3_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_3_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_3_ED.Name = "lblCalc_3_ED"
        Me.lblCalc_3_ED.Size = New System.Drawing.Size(17, 14)
        Me.lblCalc_3_ED.TabIndex = 1
        Me.lblCalc_3_ED.Text = "ED"
        Me.lblCalc_3_ED.ToolTip = "Einbruchdiebstahl"
        '
        'lblGesamtzuschlag
        '
        Me.lblGesamtzuschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGesamtzuschlag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGesamtzuschlag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGesamtzuschlag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGesamtzuschlag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGesamtzuschlag.Location = New System.Drawing.Point(13, 145)
        Me.lblGesamtzuschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGesamtzuschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGesamtzuschlag.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGesamtzuschlag.Name = "lblGesamtzuschlag"
        Me.lblGesamtzuschlag.Size = New System.Drawing.Size(107, 14)
        Me.lblGesamtzuschlag.TabIndex = 40
        Me.lblGesamtzuschlag.Text = "Gesamtzuschlag"
        '
        'perCalc_Zuschlag5_F
        '
        Me.perCalc_Zuschlag5_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag5_F.EditValue = ""
        Me.perCalc_Zuschlag5_F.Enabled = False
        Me.perCalc_Zuschlag5_F.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag5_F.HideValueByDisabling = True
        Me.perCalc_Zuschlag5_F.IsError = False
        Me.perCalc_Zuschlag5_F.IsPflichtfeld = False
        Me.perCalc_Zuschlag5_F.IsReadOnly = False
        Me.perCalc_Zuschlag5_F.KillValueByDisabling = False
        Me.perCalc_Zuschlag5_F.Location = New System.Drawing.Point(340, 255)
        Me.perCalc_Zuschlag5_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag5_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag5_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag5_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag5_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag5_F.Name = "perCalc_Zuschlag5_F"
        Me.perCalc_Zuschlag5_F.NullByDisabled = True
        Me.perCalc_Zuschlag5_F.NumericFormat = "n2"
        Me.perCalc_Zuschlag5_F.Precision = 2
        Me.perCalc_Zuschlag5_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag5_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag5_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag5_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag5_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag5_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag5_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag5_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag5_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag5_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag5_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag5_F.Properties.AutoHeight = False
        Me.perCalc_Zuschlag5_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag5_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag5_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag5_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag5_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag5_F.Round1000 = False
        Me.perCalc_Zuschlag5_F.ShowErrorMsg = True
        Me.perCalc_Zuschlag5_F.ShowZeroValue = False
        Me.perCalc_Zuschlag5_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag5_F.TabIndex = 29
        Me.perCalc_Zuschlag5_F.Tag = "Save"
        Me.perCalc_Zuschlag5_F.Visible = False
        '
        'chkCalcGefahren_Zuschlag6
        '
        Me.chkCalcGefahren_Zuschlag6.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag6.IsError = False
        Me.chkCalcGefahren_Zuschlag6.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag6.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(9, 113)
        Me.chkCalcGefahren_Zuschlag6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag6.Name = "chkCalcGefahren_Zuschlag6"
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Caption = "Diskothek, Tanzlokal, usw."
        Me.chkCalcGefahren_Zuschlag6.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(190, 19)
        Me.chkCalcGefahren_Zuschlag6.TabIndex = 31
        Me.chkCalcGefahren_Zuschlag6.Tag = "Save"
        '
        'chkCalcGefahren_Zuschlag3
        '
        Me.chkCalcGefahren_Zuschlag3.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag3.IsError = False
        Me.chkCalcGefahren_Zuschlag3.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag3.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag3.Location = New System.Drawing.Point(9, 81)
        Me.chkCalcGefahren_Zuschlag3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag3.Name = "chkCalcGefahren_Zuschlag3"
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag3.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag3.Properties.Caption = "Sachen in Traglufthallen (25% SB)"
        Me.chkCalcGefahren_Zuschlag3.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag3.Size = New System.Drawing.Size(237, 19)
        Me.chkCalcGefahren_Zuschlag3.TabIndex = 16
        Me.chkCalcGefahren_Zuschlag3.Tag = "Save"
        '
        'chkCalcGefahren_Zuschlag2
        '
        Me.chkCalcGefahren_Zuschlag2.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag2.IsError = False
        Me.chkCalcGefahren_Zuschlag2.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag2.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag2.Location = New System.Drawing.Point(9, 49)
        Me.chkCalcGefahren_Zuschlag2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag2.Name = "chkCalcGefahren_Zuschlag2"
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Caption = "Gebäude mit offenen Seiten"
        Me.chkCalcGefahren_Zuschlag2.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag2.Size = New System.Drawing.Size(199, 19)
        Me.chkCalcGefahren_Zuschlag2.TabIndex = 7
        Me.chkCalcGefahren_Zuschlag2.Tag = "Save"
        '
        'grp04_Beitragssatz
        '
        Me.grp04_Beitragssatz.AktivesPanel = False
        Me.grp04_Beitragssatz.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp04_Beitragssatz.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp04_Beitragssatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04_Beitragssatz.Appearance.Options.UseBackColor = True
        Me.grp04_Beitragssatz.Appearance.Options.UseBorderColor = True
        Me.grp04_Beitragssatz.Appearance.Options.UseFont = True
        Me.grp04_Beitragssatz.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04_Beitragssatz.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp04_Beitragssatz.AppearanceCaption.Options.UseFont = True
        Me.grp04_Beitragssatz.AppearanceCaption.Options.UseForeColor = True
        Me.grp04_Beitragssatz.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04_Beitragssatz.Controls.Add(Me.GenLabel6)
        Me.grp04_Beitragssatz.Controls.Add(Me.GenLabel2)
        Me.grp04_Beitragssatz.Controls.Add(Me.perCalc_Nachlass_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.LabelControl40)
        Me.grp04_Beitragssatz.Controls.Add(Me.LabelControl52)
        Me.grp04_Beitragssatz.Controls.Add(Me.perCalc_Nachlass_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.LabelControl55)
        Me.grp04_Beitragssatz.Controls.Add(Me.LabelControl56)
        Me.grp04_Beitragssatz.Controls.Add(Me.perCalc_Nachlass_ED)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_Elementar_F)
        Me.grp04_Beitragssatz.Controls.Add(Me.bsCalc_Elementar_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.perCalc_Abw_GS)
        Me.grp04_Beitragssatz.Controls.Add(Me.lblAnfrage_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.perCalc_Abw_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.lblAnfrage_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_Abw_GS)
        Me.grp04_Beitragssatz.Controls.Add(Me.lblAnfrage_ED)
        Me.grp04_Beitragssatz.Controls.Add(Me.lblAbweichungGesamt)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_Abw_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.perCalc_Abw_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_Abw_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_GBS_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_Abw_ED)
        Me.grp04_Beitragssatz.Controls.Add(Me.perCalc_Abw_ED)
        Me.grp04_Beitragssatz.Controls.Add(Me.bsCalc_GBS_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_GBS_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.bsCalc_GBS_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.perCalc_Zuschlag_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_GBS_ED)
        Me.grp04_Beitragssatz.Controls.Add(Me.lblZuschlagAbschlag)
        Me.grp04_Beitragssatz.Controls.Add(Me.bsCalc_GBS_ED)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_Zuschlag_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.perCalc_Zuschlag_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_Zuschlag_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_Zuschlag_ED)
        Me.grp04_Beitragssatz.Controls.Add(Me.perCalc_Zuschlag_ED)
        Me.grp04_Beitragssatz.Controls.Add(Me.lblCalc_2_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.lblCalc_2_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.lblCalc_2_ED)
        Me.grp04_Beitragssatz.Controls.Add(Me.lblAbweichenderGrundbeitrag)
        Me.grp04_Beitragssatz.Controls.Add(Me.bsCalc_ABS_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_ABS_ST)
        Me.grp04_Beitragssatz.Controls.Add(Me.bsCalc_ABS_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_ABS_LW)
        Me.grp04_Beitragssatz.Controls.Add(Me.unitCalc_ABS_ED)
        Me.grp04_Beitragssatz.Controls.Add(Me.bsCalc_ABS_ED)
        Me.grp04_Beitragssatz.Enabled = False
        Me.grp04_Beitragssatz.Label = "Anpassung der Grundbeitragssätze"
        Me.grp04_Beitragssatz.Location = New System.Drawing.Point(0, 447)
        Me.grp04_Beitragssatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04_Beitragssatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04_Beitragssatz.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04_Beitragssatz.Name = "grp04_Beitragssatz"
        Me.grp04_Beitragssatz.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04_Beitragssatz.Size = New System.Drawing.Size(944, 215)
        Me.grp04_Beitragssatz.TabIndex = 6
        Me.grp04_Beitragssatz.UseDisabledStatePainter = False
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel6.Location = New System.Drawing.Point(744, 27)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(64, 14)
        Me.GenLabel6.TabIndex = 43
        Me.GenLabel6.Text = "Elementar"
        Me.GenLabel6.ToolTip = "Sturm/Hagel"
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel2.Location = New System.Drawing.Point(12, 52)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(210, 14)
        Me.GenLabel2.TabIndex = 42
        Me.GenLabel2.Text = "Grundbeitragssatz gemäß Tarif"
        '
        'perCalc_Nachlass_ST
        '
        Me.perCalc_Nachlass_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Nachlass_ST.EditValue = ""
        Me.perCalc_Nachlass_ST.Fehlermeldung = Nothing
        Me.perCalc_Nachlass_ST.HideValueByDisabling = True
        Me.perCalc_Nachlass_ST.IsError = False
        Me.perCalc_Nachlass_ST.IsPflichtfeld = False
        Me.perCalc_Nachlass_ST.IsReadOnly = False
        Me.perCalc_Nachlass_ST.KillValueByDisabling = False
        Me.perCalc_Nachlass_ST.Location = New System.Drawing.Point(620, 111)
        Me.perCalc_Nachlass_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Nachlass_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Nachlass_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Nachlass_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Nachlass_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Nachlass_ST.Name = "perCalc_Nachlass_ST"
        Me.perCalc_Nachlass_ST.NullByDisabled = True
        Me.perCalc_Nachlass_ST.NumericFormat = "n1"
        Me.perCalc_Nachlass_ST.Precision = 1
        Me.perCalc_Nachlass_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Nachlass_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Nachlass_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Nachlass_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Nachlass_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Nachlass_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Nachlass_ST.Properties.AutoHeight = False
        Me.perCalc_Nachlass_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Nachlass_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Nachlass_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Nachlass_ST.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Nachlass_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    End Sub

End Class

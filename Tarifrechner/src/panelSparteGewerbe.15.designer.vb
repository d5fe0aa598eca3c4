Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_ST.Properties.AutoHeight = False
        Me.curCalc_EE_BU_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_BU_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_BU_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_ST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_BU_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_BU_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_BU_ST.Properties.ReadOnly = True
        Me.curCalc_EE_BU_ST.Round1000 = False
        Me.curCalc_EE_BU_ST.ShowErrorMsg = True
        Me.curCalc_EE_BU_ST.ShowZeroValue = False
        Me.curCalc_EE_BU_ST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_BU_ST.TabIndex = 57
        Me.curCalc_EE_BU_ST.TabStop = False
        '
        'GenLabelEUR15
        '
        Me.GenLabelEUR15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR15.Location = New System.Drawing.Point(795, 86)
        Me.GenLabelEUR15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR15.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR15.Name = "GenLabelEUR15"
        Me.GenLabelEUR15.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR15.TabIndex = 457
        Me.GenLabelEUR15.Text = "€"
        '
        'GenLabelEUR14
        '
        Me.GenLabelEUR14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR14.Location = New System.Drawing.Point(795, 52)
        Me.GenLabelEUR14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR14.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR14.Name = "GenLabelEUR14"
        Me.GenLabelEUR14.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR14.TabIndex = 456
        Me.GenLabelEUR14.Text = "€"
        '
        'GenLabelEUR13
        '
        Me.GenLabelEUR13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR13.Location = New System.Drawing.Point(675, 86)
        Me.GenLabelEUR13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR13.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR13.Name = "GenLabelEUR13"
        Me.GenLabelEUR13.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR13.TabIndex = 455
        Me.GenLabelEUR13.Text = "€"
        '
        'GenLabelEUR12
        '
        Me.GenLabelEUR12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR12.Location = New System.Drawing.Point(675, 52)
        Me.GenLabelEUR12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR12.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR12.Name = "GenLabelEUR12"
        Me.GenLabelEUR12.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR12.TabIndex = 454
        Me.GenLabelEUR12.Text = "€"
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR11.Location = New System.Drawing.Point(555, 86)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR11.TabIndex = 453
        Me.GenLabelEUR11.Text = "€"
        '
        'GenLabelEUR10
        '
        Me.GenLabelEUR10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR10.Location = New System.Drawing.Point(555, 52)
        Me.GenLabelEUR10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR10.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR10.Name = "GenLabelEUR10"
        Me.GenLabelEUR10.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR10.TabIndex = 452
        Me.GenLabelEUR10.Text = "€"
        '
        'GenLabelEUR9
        '
        Me.GenLabelEUR9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR9.Location = New System.Drawing.Point(435, 86)
        Me.GenLabelEUR9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR9.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR9.Name = "GenLabelEUR9"
        Me.GenLabelEUR9.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR9.TabIndex = 451
        Me.GenLabelEUR9.Text = "€"
        '
        'GenLabelEUR8
        '
        Me.GenLabelEUR8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR8.Location = New System.Drawing.Point(435, 52)
        Me.GenLabelEUR8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR8.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR8.Name = "GenLabelEUR8"
        Me.GenLabelEUR8.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR8.TabIndex = 450
        Me.GenLabelEUR8.Text = "€"
        '
        'chkPauschaldeklaration
        '
        Me.chkPauschaldeklaration.EditValue = True
        Me.chkPauschaldeklaration.Fehlermeldung = Nothing
        Me.chkPauschaldeklaration.IsError = False
        Me.chkPauschaldeklaration.IsPflichtfeld = False
        Me.chkPauschaldeklaration.KillCheckByDisabling = False
        Me.chkPauschaldeklaration.Location = New System.Drawing.Point(9, 27)
        Me.chkPauschaldeklaration.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkPauschaldeklaration.Name = "chkPauschaldeklaration"
        Me.chkPauschaldeklaration.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkPauschaldeklaration.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPauschaldeklaration.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkPauschaldeklaration.Properties.Appearance.Options.UseBackColor = True
        Me.chkPauschaldeklaration.Properties.Appearance.Options.UseFont = True
        Me.chkPauschaldeklaration.Properties.Appearance.Options.UseForeColor = True
        Me.chkPauschaldeklaration.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPauschaldeklaration.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPauschaldeklaration.Properties.Caption = "Pauschaldeklaration für Ausgabe berücksichtigen"
        Me.chkPauschaldeklaration.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkPauschaldeklaration.Size = New System.Drawing.Size(284, 19)
        Me.chkPauschaldeklaration.TabIndex = 58
        Me.chkPauschaldeklaration.Visible = False
        '
        'curCalc_EE_BU_F
        '
        Me.curCalc_EE_BU_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_BU_F.EditValue = ""
        Me.curCalc_EE_BU_F.Fehlermeldung = Nothing
        Me.curCalc_EE_BU_F.HideValueByDisabling = False
        Me.curCalc_EE_BU_F.IsError = False
        Me.curCalc_EE_BU_F.IsPflichtfeld = False
        Me.curCalc_EE_BU_F.IsReadOnly = True
        Me.curCalc_EE_BU_F.KillValueByDisabling = True
        Me.curCalc_EE_BU_F.Location = New System.Drawing.Point(340, 81)
        Me.curCalc_EE_BU_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_EE_BU_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_BU_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_BU_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_BU_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_BU_F.Name = "curCalc_EE_BU_F"
        Me.curCalc_EE_BU_F.NullByDisabled = True
        Me.curCalc_EE_BU_F.NumericFormat = "n2"
        Me.curCalc_EE_BU_F.Precision = 2
        Me.curCalc_EE_BU_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_BU_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_BU_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_F.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_BU_F.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_BU_F.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_BU_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_BU_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_BU_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_BU_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_BU_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_BU_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_BU_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_BU_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_BU_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_BU_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_BU_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_BU_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_BU_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_BU_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_F.Properties.AutoHeight = False
        Me.curCalc_EE_BU_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_BU_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_BU_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_F.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_BU_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_BU_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_BU_F.Properties.ReadOnly = True
        Me.curCalc_EE_BU_F.Round1000 = False
        Me.curCalc_EE_BU_F.ShowErrorMsg = True
        Me.curCalc_EE_BU_F.ShowZeroValue = False
        Me.curCalc_EE_BU_F.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_BU_F.TabIndex = 54
        Me.curCalc_EE_BU_F.TabStop = False
        '
        'curCalc_EE_BU_LW
        '
        Me.curCalc_EE_BU_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_BU_LW.EditValue = ""
        Me.curCalc_EE_BU_LW.Fehlermeldung = Nothing
        Me.curCalc_EE_BU_LW.HideValueByDisabling = False
        Me.curCalc_EE_BU_LW.IsError = False
        Me.curCalc_EE_BU_LW.IsPflichtfeld = False
        Me.curCalc_EE_BU_LW.IsReadOnly = True
        Me.curCalc_EE_BU_LW.KillValueByDisabling = True
        Me.curCalc_EE_BU_LW.Location = New System.Drawing.Point(580, 81)
        Me.curCalc_EE_BU_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_EE_BU_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_BU_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_BU_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_BU_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_BU_LW.Name = "curCalc_EE_BU_LW"
        Me.curCalc_EE_BU_LW.NullByDisabled = True
        Me.curCalc_EE_BU_LW.NumericFormat = "n2"
        Me.curCalc_EE_BU_LW.Precision = 2
        Me.curCalc_EE_BU_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_BU_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_BU_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_BU_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_BU_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_BU_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_BU_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_BU_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_BU_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_BU_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_BU_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_BU_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_BU_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_BU_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_BU_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_BU_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_BU_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_BU_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_BU_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_LW.Properties.AutoHeight = False
        Me.curCalc_EE_BU_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_BU_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_BU_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_BU_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_BU_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_BU_LW.Properties.ReadOnly = True
        Me.curCalc_EE_BU_LW.Round1000 = False
        Me.curCalc_EE_BU_LW.ShowErrorMsg = True
        Me.curCalc_EE_BU_LW.ShowZeroValue = False
        Me.curCalc_EE_BU_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_BU_LW.TabIndex = 56
        Me.curCalc_EE_BU_LW.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(12, 86)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(205, 14)
        Me.LabelControl4.TabIndex = 53
        Me.LabelControl4.Text = "Beitragssumme BU-Versicherung"
        '
        'curCalc_EE_BU_ED
        '
        Me.curCalc_EE_BU_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_BU_ED.EditValue = ""
        Me.curCalc_EE_BU_ED.Fehlermeldung = Nothing
        Me.curCalc_EE_BU_ED.HideValueByDisabling = False
        Me.curCalc_EE_BU_ED.IsError = False
        Me.curCalc_EE_BU_ED.IsPflichtfeld = False
        Me.curCalc_EE_BU_ED.IsReadOnly = True
        Me.curCalc_EE_BU_ED.KillValueByDisabling = True
        Me.curCalc_EE_BU_ED.Location = New System.Drawing.Point(460, 81)
        Me.curCalc_EE_BU_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_EE_BU_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_BU_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_BU_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_BU_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_BU_ED.Name = "curCalc_EE_BU_ED"
        Me.curCalc_EE_BU_ED.NullByDisabled = True
        Me.curCalc_EE_BU_ED.NumericFormat = "n2"
        Me.curCalc_EE_BU_ED.Precision = 2
        Me.curCalc_EE_BU_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_BU_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_BU_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_ED.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_BU_ED.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_BU_ED.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_BU_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_BU_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_BU_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_BU_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_BU_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_BU_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_BU_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_BU_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_BU_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_BU_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_BU_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_BU_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_BU_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_BU_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_ED.Properties.AutoHeight = False
        Me.curCalc_EE_BU_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_BU_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_BU_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_ED.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_BU_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_BU_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_BU_ED.Properties.ReadOnly = True
        Me.curCalc_EE_BU_ED.Round1000 = False
        Me.curCalc_EE_BU_ED.ShowErrorMsg = True
        Me.curCalc_EE_BU_ED.ShowZeroValue = False
        Me.curCalc_EE_BU_ED.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_BU_ED.TabIndex = 55
        Me.curCalc_EE_BU_ED.TabStop = False
        '
        'lblCalc_EE_ST
        '
        Me.lblCalc_EE_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_EE_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_EE_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_EE_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_EE_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_EE_ST.Location = New System.Drawing.Point(700, 27)
        Me.lblCalc_EE_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_EE_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_EE_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_EE_ST.Name = "lblCalc_EE_ST"
        Me.lblCalc_EE_ST.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_EE_ST.TabIndex = 52
        Me.lblCalc_EE_ST.Text = "ST"
        Me.lblCalc_EE_ST.ToolTip = "Sturm/Hagel"
        '
        'lblCalc_EE_LW
        '
        Me.lblCalc_EE_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_EE_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_EE_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_EE_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_EE_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_EE_LW.Location = New System.Drawing.Point(580, 27)
        Me.lblCalc_EE_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_EE_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_EE_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_EE_LW.Name = "lblCalc_EE_LW"
        Me.lblCalc_EE_LW.Size = New System.Drawing.Size(20, 14)
        Me.lblCalc_EE_LW.TabIndex = 51
        Me.lblCalc_EE_LW.Text = "LW"
        Me.lblCalc_EE_LW.ToolTip = "Leitungswasser"
        '
        'lblCalc_EE_ED
        '
        Me.lblCalc_EE_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_EE_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_EE_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_EE_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_EE_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_EE_ED.Location = New System.Drawing.Point(460, 27)
        Me.lblCalc_EE_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_EE_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_EE_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_EE_ED.Name = "lblCalc_EE_ED"
        Me.lblCalc_EE_ED.Size = New System.Drawing.Size(17, 14)
        Me.lblCalc_EE_ED.TabIndex = 50
        Me.lblCalc_EE_ED.Text = "ED"
        Me.lblCalc_EE_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'lblCalc_EE_F
        '
        Me.lblCalc_EE_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_EE_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_EE_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_EE_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_EE_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_EE_F.Location = New System.Drawing.Point(340, 27)
        Me.lblCalc_EE_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_EE_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_EE_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_EE_F.Name = "lblCalc_EE_F"
        Me.lblCalc_EE_F.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_EE_F.TabIndex = 49
        Me.lblCalc_EE_F.Text = "FE"
        Me.lblCalc_EE_F.ToolTip = "Feuer"
        '
        'curCalc_EE_ST
        '
        Me.curCalc_EE_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_ST.EditValue = ""
        Me.curCalc_EE_ST.Fehlermeldung = Nothing
        Me.curCalc_EE_ST.HideValueByDisabling = False
        Me.curCalc_EE_ST.IsError = False
        Me.curCalc_EE_ST.IsPflichtfeld = False
        Me.curCalc_EE_ST.IsReadOnly = True
        Me.curCalc_EE_ST.KillValueByDisabling = True
        Me.curCalc_EE_ST.Location = New System.Drawing.Point(700, 47)
        Me.curCalc_EE_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_EE_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_ST.Name = "curCalc_EE_ST"
        Me.curCalc_EE_ST.NullByDisabled = True
        Me.curCalc_EE_ST.NumericFormat = "n2"
        Me.curCalc_EE_ST.Precision = 2
        Me.curCalc_EE_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_ST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    End Sub

End Class

Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        '
        'unitCalc_Elementar_F
        '
        Me.unitCalc_Elementar_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Elementar_F.TabIndex = 32
        Me.unitCalc_Elementar_F.Text = "‰"
        '
        'bsCalc_Elementar_ST
        '
        Me.bsCalc_Elementar_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Elementar_ST.EditValue = ""
        Me.bsCalc_Elementar_ST.Fehlermeldung = Nothing
        Me.bsCalc_Elementar_ST.HideValueByDisabling = False
        Me.bsCalc_Elementar_ST.IsError = False
        Me.bsCalc_Elementar_ST.IsPflichtfeld = False
        Me.bsCalc_Elementar_ST.IsReadOnly = True
        Me.bsCalc_Elementar_ST.KillValueByDisabling = True
        Me.bsCalc_Elementar_ST.Location = New System.Drawing.Point(700, 161)
        Me.bsCalc_Elementar_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Elementar_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Elementar_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Elementar_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Elementar_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Elementar_ST.Name = "bsCalc_Elementar_ST"
        Me.bsCalc_Elementar_ST.NullByDisabled = True
        Me.bsCalc_Elementar_ST.NumericFormat = "n3"
        Me.bsCalc_Elementar_ST.Precision = 3
        Me.bsCalc_Elementar_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Elementar_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Elementar_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Elementar_ST.Properties.AutoHeight = False
        Me.bsCalc_Elementar_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Elementar_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Elementar_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Elementar_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Elementar_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Elementar_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Elementar_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Elementar_ST.Properties.ReadOnly = True
        Me.bsCalc_Elementar_ST.Round1000 = False
        Me.bsCalc_Elementar_ST.ShowErrorMsg = True
        Me.bsCalc_Elementar_ST.ShowZeroValue = False
        Me.bsCalc_Elementar_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Elementar_ST.TabIndex = 31
        Me.bsCalc_Elementar_ST.TabStop = False
        '
        'lblAnfrage_ST
        '
        Me.lblAnfrage_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblAnfrage_ST.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblAnfrage_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAnfrage_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAnfrage_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAnfrage_ST.Location = New System.Drawing.Point(700, 63)
        Me.lblAnfrage_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAnfrage_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAnfrage_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAnfrage_ST.Name = "lblAnfrage_ST"
        Me.lblAnfrage_ST.Size = New System.Drawing.Size(55, 17)
        Me.lblAnfrage_ST.TabIndex = 16
        Me.lblAnfrage_ST.Text = "Anfrage"
        Me.lblAnfrage_ST.Visible = False
        '
        'lblCalcGrundbeitragssatz
        '
        Me.lblCalcGrundbeitragssatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcGrundbeitragssatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcGrundbeitragssatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcGrundbeitragssatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcGrundbeitragssatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalcGrundbeitragssatz.Location = New System.Drawing.Point(12, 64)
        Me.lblCalcGrundbeitragssatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcGrundbeitragssatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcGrundbeitragssatz.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcGrundbeitragssatz.Name = "lblCalcGrundbeitragssatz"
        Me.lblCalcGrundbeitragssatz.Size = New System.Drawing.Size(79, 14)
        Me.lblCalcGrundbeitragssatz.TabIndex = 5
        Me.lblCalcGrundbeitragssatz.Text = "Beitragssatz"
        '
        'lblAnfrage_LW
        '
        Me.lblAnfrage_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblAnfrage_LW.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblAnfrage_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAnfrage_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAnfrage_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAnfrage_LW.Location = New System.Drawing.Point(580, 63)
        Me.lblAnfrage_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAnfrage_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAnfrage_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAnfrage_LW.Name = "lblAnfrage_LW"
        Me.lblAnfrage_LW.Size = New System.Drawing.Size(55, 17)
        Me.lblAnfrage_LW.TabIndex = 13
        Me.lblAnfrage_LW.Text = "Anfrage"
        Me.lblAnfrage_LW.Visible = False
        '
        'unitCalc_Fahrzeuganprall_F
        '
        Me.unitCalc_Fahrzeuganprall_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Fahrzeuganprall_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Fahrzeuganprall_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Fahrzeuganprall_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Fahrzeuganprall_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Fahrzeuganprall_F.Location = New System.Drawing.Point(404, 133)
        Me.unitCalc_Fahrzeuganprall_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Fahrzeuganprall_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Fahrzeuganprall_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Fahrzeuganprall_F.Name = "unitCalc_Fahrzeuganprall_F"
        Me.unitCalc_Fahrzeuganprall_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Fahrzeuganprall_F.TabIndex = 29
        Me.unitCalc_Fahrzeuganprall_F.Text = "‰"
        '
        'lblAnfrage_ED
        '
        Me.lblAnfrage_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblAnfrage_ED.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblAnfrage_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAnfrage_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAnfrage_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAnfrage_ED.Location = New System.Drawing.Point(460, 63)
        Me.lblAnfrage_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAnfrage_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAnfrage_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAnfrage_ED.Name = "lblAnfrage_ED"
        Me.lblAnfrage_ED.Size = New System.Drawing.Size(55, 17)
        Me.lblAnfrage_ED.TabIndex = 10
        Me.lblAnfrage_ED.Text = "Anfrage"
        Me.lblAnfrage_ED.Visible = False
        '
        'bsCalc_Fahrzeuganprall_F
        '
        Me.bsCalc_Fahrzeuganprall_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Fahrzeuganprall_F.EditValue = ""
        Me.bsCalc_Fahrzeuganprall_F.Fehlermeldung = Nothing
        Me.bsCalc_Fahrzeuganprall_F.HideValueByDisabling = False
        Me.bsCalc_Fahrzeuganprall_F.IsError = False
        Me.bsCalc_Fahrzeuganprall_F.IsPflichtfeld = False
        Me.bsCalc_Fahrzeuganprall_F.IsReadOnly = True
        Me.bsCalc_Fahrzeuganprall_F.KillValueByDisabling = True
        Me.bsCalc_Fahrzeuganprall_F.Location = New System.Drawing.Point(340, 128)
        Me.bsCalc_Fahrzeuganprall_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Fahrzeuganprall_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Fahrzeuganprall_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Fahrzeuganprall_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Fahrzeuganprall_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Fahrzeuganprall_F.Name = "bsCalc_Fahrzeuganprall_F"
        Me.bsCalc_Fahrzeuganprall_F.NullByDisabled = True
        Me.bsCalc_Fahrzeuganprall_F.NumericFormat = "n3"
        Me.bsCalc_Fahrzeuganprall_F.Precision = 3
        Me.bsCalc_Fahrzeuganprall_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Fahrzeuganprall_F.Properties.AutoHeight = False
        Me.bsCalc_Fahrzeuganprall_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Fahrzeuganprall_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Fahrzeuganprall_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Fahrzeuganprall_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Fahrzeuganprall_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Fahrzeuganprall_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Fahrzeuganprall_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Fahrzeuganprall_F.Properties.ReadOnly = True
        Me.bsCalc_Fahrzeuganprall_F.Round1000 = False
        Me.bsCalc_Fahrzeuganprall_F.ShowErrorMsg = True
        Me.bsCalc_Fahrzeuganprall_F.ShowZeroValue = False
        Me.bsCalc_Fahrzeuganprall_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Fahrzeuganprall_F.TabIndex = 28
        Me.bsCalc_Fahrzeuganprall_F.TabStop = False
        '
        'lblAnfrage_F
        '
        Me.lblAnfrage_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblAnfrage_F.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblAnfrage_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAnfrage_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAnfrage_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAnfrage_F.Location = New System.Drawing.Point(340, 63)
        Me.lblAnfrage_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAnfrage_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAnfrage_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAnfrage_F.Name = "lblAnfrage_F"
        Me.lblAnfrage_F.Size = New System.Drawing.Size(55, 17)
        Me.lblAnfrage_F.TabIndex = 7
        Me.lblAnfrage_F.Text = "Anfrage"
        Me.lblAnfrage_F.Visible = False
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
        Me.curCalc_Min_LW.Size = New System.Drawing.Size(80, 25)
        Me.curCalc_Min_LW.TabIndex = 22
        Me.curCalc_Min_LW.TabStop = False
        Me.curCalc_Min_LW.Visible = False
        '
        'chkCalc_Opt3_Elementar
        '
        Me.chkCalc_Opt3_Elementar.Enabled = False
        Me.chkCalc_Opt3_Elementar.Fehlermeldung = Nothing
        Me.chkCalc_Opt3_Elementar.IsError = False
        Me.chkCalc_Opt3_Elementar.IsPflichtfeld = False
        Me.chkCalc_Opt3_Elementar.KillCheckByDisabling = False
        Me.chkCalc_Opt3_Elementar.Location = New System.Drawing.Point(9, 163)
        Me.chkCalc_Opt3_Elementar.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Opt3_Elementar.Name = "chkCalc_Opt3_Elementar"
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AutoWidth = True
        Me.chkCalc_Opt3_Elementar.Properties.Caption = "Weitere Elementarschäden (Zone 1)"
        Me.chkCalc_Opt3_Elementar.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Opt3_Elementar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt3_Elementar.Size = New System.Drawing.Size(252, 19)
        Me.chkCalc_Opt3_Elementar.TabIndex = 30
        Me.chkCalc_Opt3_Elementar.Tag = "Save"
        '
        'curCalc_Min_ED
        '
        Me.curCalc_Min_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Min_ED.EditValue = ""
        Me.curCalc_Min_ED.Fehlermeldung = Nothing
        Me.curCalc_Min_ED.HideValueByDisabling = False
        Me.curCalc_Min_ED.IsError = False
        Me.curCalc_Min_ED.IsPflichtfeld = False
        Me.curCalc_Min_ED.IsReadOnly = True
        Me.curCalc_Min_ED.KillValueByDisabling = True
        Me.curCalc_Min_ED.Location = New System.Drawing.Point(464, 207)
        Me.curCalc_Min_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_Min_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Min_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Min_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Min_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Min_ED.Name = "curCalc_Min_ED"
        Me.curCalc_Min_ED.NullByDisabled = True
        Me.curCalc_Min_ED.NumericFormat = "n2"
        Me.curCalc_Min_ED.Precision = 2
        Me.curCalc_Min_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Min_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Min_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_ED.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Min_ED.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Min_ED.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Min_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Min_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Min_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Min_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Min_ED.Properties.AutoHeight = False
        Me.curCalc_Min_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_Min_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Min_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Min_ED.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Min_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Min_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Min_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Min_ED.Properties.ReadOnly = True
        Me.curCalc_Min_ED.Round1000 = False
        Me.curCalc_Min_ED.ShowErrorMsg = True
        Me.curCalc_Min_ED.ShowZeroValue = False
        Me.curCalc_Min_ED.Size = New System.Drawing.Size(80, 25)
        Me.curCalc_Min_ED.TabIndex = 20
        Me.curCalc_Min_ED.TabStop = False
        Me.curCalc_Min_ED.Visible = False
        '
        'unitCalc_Unruhen_F
        '
        Me.unitCalc_Unruhen_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Unruhen_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Unruhen_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Unruhen_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Unruhen_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Unruhen_F.Location = New System.Drawing.Point(404, 95)
        Me.unitCalc_Unruhen_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Unruhen_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Unruhen_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Unruhen_F.Name = "unitCalc_Unruhen_F"
        Me.unitCalc_Unruhen_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Unruhen_F.TabIndex = 26
        Me.unitCalc_Unruhen_F.Text = "‰"
        '
        'bsCalc_Unruhen_F
        '
        Me.bsCalc_Unruhen_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Unruhen_F.EditValue = ""
        Me.bsCalc_Unruhen_F.Fehlermeldung = Nothing
        Me.bsCalc_Unruhen_F.HideValueByDisabling = False
        Me.bsCalc_Unruhen_F.IsError = False
        Me.bsCalc_Unruhen_F.IsPflichtfeld = False
        Me.bsCalc_Unruhen_F.IsReadOnly = True
        Me.bsCalc_Unruhen_F.KillValueByDisabling = True
        Me.bsCalc_Unruhen_F.Location = New System.Drawing.Point(340, 92)
        Me.bsCalc_Unruhen_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Unruhen_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Unruhen_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Unruhen_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Unruhen_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Unruhen_F.Name = "bsCalc_Unruhen_F"
        Me.bsCalc_Unruhen_F.NullByDisabled = True
        Me.bsCalc_Unruhen_F.NumericFormat = "n3"
        Me.bsCalc_Unruhen_F.Precision = 3
        Me.bsCalc_Unruhen_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Unruhen_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Unruhen_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    End Sub

End Class

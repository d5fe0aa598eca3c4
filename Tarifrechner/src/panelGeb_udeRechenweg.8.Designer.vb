Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.   
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'GenLabelEUR66
        '
        Me.GenLabelEUR66.TabIndex = 463
        Me.GenLabelEUR66.Text = "€"
        '
        'curCalc_JNBeitrag_Terror
        '
        Me.curCalc_JNBeitrag_Terror.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_Terror.EditValue = ""
        Me.curCalc_JNBeitrag_Terror.Fehlermeldung = Nothing
        Me.curCalc_JNBeitrag_Terror.HideValueByDisabling = False
        Me.curCalc_JNBeitrag_Terror.IsError = False
        Me.curCalc_JNBeitrag_Terror.IsPflichtfeld = False
        Me.curCalc_JNBeitrag_Terror.IsReadOnly = True
        Me.curCalc_JNBeitrag_Terror.KillValueByDisabling = True
        Me.curCalc_JNBeitrag_Terror.Location = New System.Drawing.Point(340, 595)
        Me.curCalc_JNBeitrag_Terror.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_JNBeitrag_Terror.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_JNBeitrag_Terror.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_Terror.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_JNBeitrag_Terror.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_JNBeitrag_Terror.Name = "curCalc_JNBeitrag_Terror"
        Me.curCalc_JNBeitrag_Terror.NullByDisabled = True
        Me.curCalc_JNBeitrag_Terror.NumericFormat = "n2"
        Me.curCalc_JNBeitrag_Terror.Precision = 2
        Me.curCalc_JNBeitrag_Terror.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_JNBeitrag_Terror.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_JNBeitrag_Terror.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_Terror.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_Terror.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_Terror.Properties.Appearance.Options.UseFont = True
        Me.curCalc_JNBeitrag_Terror.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_Terror.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_Terror.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_Terror.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_Terror.Properties.AutoHeight = False
        Me.curCalc_JNBeitrag_Terror.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_JNBeitrag_Terror.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_Terror.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_Terror.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_Terror.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_Terror.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_JNBeitrag_Terror.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_JNBeitrag_Terror.Properties.ReadOnly = True
        Me.curCalc_JNBeitrag_Terror.Round1000 = False
        Me.curCalc_JNBeitrag_Terror.ShowErrorMsg = True
        Me.curCalc_JNBeitrag_Terror.ShowZeroValue = False
        Me.curCalc_JNBeitrag_Terror.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_JNBeitrag_Terror.TabIndex = 462
        Me.curCalc_JNBeitrag_Terror.TabStop = False
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel1.Location = New System.Drawing.Point(12, 601)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(291, 14)
        Me.GenLabel1.TabIndex = 461
        Me.GenLabel1.Text = "Jahresnettobeitrag Wiedereinschluss Terror"
        '
        'lblCalc_TNLp_GG
        '
        Me.lblCalc_TNLp_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_TNLp_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_TNLp_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_TNLp_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_TNLp_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_TNLp_GG.Location = New System.Drawing.Point(12, 735)
        Me.lblCalc_TNLp_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_TNLp_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_TNLp_GG.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_TNLp_GG.Name = "lblCalc_TNLp_GG"
        Me.lblCalc_TNLp_GG.Size = New System.Drawing.Size(150, 14)
        Me.lblCalc_TNLp_GG.TabIndex = 129
        Me.lblCalc_TNLp_GG.Text = "Tarifnachlass in Prozent"
        '
        'perCalc_TNL_ST
        '
        Me.perCalc_TNL_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_TNL_ST.EditValue = ""
        Me.perCalc_TNL_ST.Fehlermeldung = Nothing
        Me.perCalc_TNL_ST.HideValueByDisabling = False
        Me.perCalc_TNL_ST.IsError = False
        Me.perCalc_TNL_ST.IsPflichtfeld = False
        Me.perCalc_TNL_ST.IsReadOnly = True
        Me.perCalc_TNL_ST.KillValueByDisabling = True
        Me.perCalc_TNL_ST.Location = New System.Drawing.Point(580, 731)
        Me.perCalc_TNL_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_TNL_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_TNL_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_TNL_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_TNL_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_TNL_ST.Name = "perCalc_TNL_ST"
        Me.perCalc_TNL_ST.NullByDisabled = True
        Me.perCalc_TNL_ST.NumericFormat = "n1"
        Me.perCalc_TNL_ST.Precision = 1
        Me.perCalc_TNL_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_TNL_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_TNL_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_TNL_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_TNL_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_TNL_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_TNL_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_TNL_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_TNL_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_TNL_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_TNL_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_TNL_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_TNL_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_TNL_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_TNL_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_TNL_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_TNL_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_TNL_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_TNL_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_TNL_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_TNL_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_TNL_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_TNL_ST.Properties.AutoHeight = False
        Me.perCalc_TNL_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_TNL_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_TNL_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_TNL_ST.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_TNL_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_TNL_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_TNL_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_TNL_ST.Properties.ReadOnly = True
        Me.perCalc_TNL_ST.Round1000 = False
        Me.perCalc_TNL_ST.ShowErrorMsg = True
        Me.perCalc_TNL_ST.ShowZeroValue = False
        Me.perCalc_TNL_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_TNL_ST.TabIndex = 134
        Me.perCalc_TNL_ST.TabStop = False
        '
        'perCalc_TNL_LW
        '
        Me.perCalc_TNL_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_TNL_LW.EditValue = ""
        Me.perCalc_TNL_LW.Fehlermeldung = Nothing
        Me.perCalc_TNL_LW.HideValueByDisabling = False
        Me.perCalc_TNL_LW.IsError = False
        Me.perCalc_TNL_LW.IsPflichtfeld = False
        Me.perCalc_TNL_LW.IsReadOnly = True
        Me.perCalc_TNL_LW.KillValueByDisabling = True
        Me.perCalc_TNL_LW.Location = New System.Drawing.Point(460, 731)
        Me.perCalc_TNL_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_TNL_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_TNL_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_TNL_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_TNL_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_TNL_LW.Name = "perCalc_TNL_LW"
        Me.perCalc_TNL_LW.NullByDisabled = True
        Me.perCalc_TNL_LW.NumericFormat = "n1"
        Me.perCalc_TNL_LW.Precision = 1
        Me.perCalc_TNL_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_TNL_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_TNL_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_TNL_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_TNL_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_TNL_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_TNL_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_TNL_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_TNL_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_TNL_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_TNL_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_TNL_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_TNL_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_TNL_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_TNL_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_TNL_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_TNL_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_TNL_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_TNL_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_TNL_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_TNL_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_TNL_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_TNL_LW.Properties.AutoHeight = False
        Me.perCalc_TNL_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_TNL_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_TNL_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_TNL_LW.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_TNL_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_TNL_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_TNL_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_TNL_LW.Properties.ReadOnly = True
        Me.perCalc_TNL_LW.Round1000 = False
        Me.perCalc_TNL_LW.ShowErrorMsg = True
        Me.perCalc_TNL_LW.ShowZeroValue = False
        Me.perCalc_TNL_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_TNL_LW.TabIndex = 132
        Me.perCalc_TNL_LW.TabStop = False
        '
        'unitCalc_Abw_ST
        '
        Me.unitCalc_Abw_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Abw_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Abw_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Abw_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Abw_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Abw_ST.Location = New System.Drawing.Point(644, 736)
        Me.unitCalc_Abw_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Abw_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Abw_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Abw_ST.Name = "unitCalc_Abw_ST"
        Me.unitCalc_Abw_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Abw_ST.TabIndex = 135
        Me.unitCalc_Abw_ST.Text = "%"
        '
        'unitCalc_Abw_F
        '
        Me.unitCalc_Abw_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Abw_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Abw_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Abw_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Abw_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Abw_F.Location = New System.Drawing.Point(404, 736)
        Me.unitCalc_Abw_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Abw_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Abw_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Abw_F.Name = "unitCalc_Abw_F"
        Me.unitCalc_Abw_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Abw_F.TabIndex = 131
        Me.unitCalc_Abw_F.Text = "%"
        '
        'unitCalc_Abw_LW
        '
        Me.unitCalc_Abw_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Abw_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Abw_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Abw_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Abw_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Abw_LW.Location = New System.Drawing.Point(524, 736)
        Me.unitCalc_Abw_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Abw_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Abw_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Abw_LW.Name = "unitCalc_Abw_LW"
        Me.unitCalc_Abw_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Abw_LW.TabIndex = 133
        Me.unitCalc_Abw_LW.Text = "%"
        '
        'perCalc_TNL_FE
        '
        Me.perCalc_TNL_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_TNL_FE.EditValue = ""
        Me.perCalc_TNL_FE.Fehlermeldung = Nothing
        Me.perCalc_TNL_FE.HideValueByDisabling = False
        Me.perCalc_TNL_FE.IsError = False
        Me.perCalc_TNL_FE.IsPflichtfeld = False
        Me.perCalc_TNL_FE.IsReadOnly = True
        Me.perCalc_TNL_FE.KillValueByDisabling = True
        Me.perCalc_TNL_FE.Location = New System.Drawing.Point(340, 731)
        Me.perCalc_TNL_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_TNL_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_TNL_FE.MinValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.perCalc_TNL_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_TNL_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_TNL_FE.Name = "perCalc_TNL_FE"
        Me.perCalc_TNL_FE.NullByDisabled = True
        Me.perCalc_TNL_FE.NumericFormat = "n1"
        Me.perCalc_TNL_FE.Precision = 1
        Me.perCalc_TNL_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_TNL_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_TNL_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_FE.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_TNL_FE.Properties.Appearance.Options.UseFont = True
        Me.perCalc_TNL_FE.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_TNL_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_TNL_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_TNL_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_TNL_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_TNL_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_TNL_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_TNL_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_TNL_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_TNL_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_TNL_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_TNL_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_TNL_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_TNL_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_TNL_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_TNL_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_TNL_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_TNL_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_TNL_FE.Properties.AutoHeight = False
        Me.perCalc_TNL_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_TNL_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_TNL_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_TNL_FE.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_TNL_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_TNL_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_TNL_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_TNL_FE.Properties.ReadOnly = True
        Me.perCalc_TNL_FE.Round1000 = False
        Me.perCalc_TNL_FE.ShowErrorMsg = True
        Me.perCalc_TNL_FE.ShowZeroValue = False
        Me.perCalc_TNL_FE.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_TNL_FE.TabIndex = 130
        Me.perCalc_TNL_FE.TabStop = False
        '
        'GenLabelEUR32
        '
        Me.GenLabelEUR32.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR32.Location = New System.Drawing.Point(675, 705)
        Me.GenLabelEUR32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR32.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR32.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR32.Name = "GenLabelEUR32"
        Me.GenLabelEUR32.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR32.TabIndex = 128
        Me.GenLabelEUR32.Text = "€"
        '
        'curCalc_TNL_ST
        '
        Me.curCalc_TNL_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_TNL_ST.EditValue = ""
        Me.curCalc_TNL_ST.Fehlermeldung = Nothing
        Me.curCalc_TNL_ST.HideValueByDisabling = False
        Me.curCalc_TNL_ST.IsError = False
        Me.curCalc_TNL_ST.IsPflichtfeld = False
        Me.curCalc_TNL_ST.IsReadOnly = True
        Me.curCalc_TNL_ST.KillValueByDisabling = True
        Me.curCalc_TNL_ST.Location = New System.Drawing.Point(580, 699)
        Me.curCalc_TNL_ST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_TNL_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_TNL_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_TNL_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_TNL_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_TNL_ST.Name = "curCalc_TNL_ST"
        Me.curCalc_TNL_ST.NullByDisabled = True
        Me.curCalc_TNL_ST.NumericFormat = "n2"
        Me.curCalc_TNL_ST.Precision = 2
        Me.curCalc_TNL_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_TNL_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_TNL_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_TNL_ST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_TNL_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_TNL_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_TNL_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_TNL_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_TNL_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_TNL_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_TNL_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_TNL_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_TNL_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_TNL_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_TNL_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_TNL_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_TNL_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_TNL_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_TNL_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_TNL_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_TNL_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_TNL_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_TNL_ST.Properties.AutoHeight = False
        Me.curCalc_TNL_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_TNL_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_TNL_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_TNL_ST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_TNL_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_TNL_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_TNL_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_TNL_ST.Properties.ReadOnly = True
        Me.curCalc_TNL_ST.Round1000 = False
        Me.curCalc_TNL_ST.ShowErrorMsg = True
        Me.curCalc_TNL_ST.ShowZeroValue = False
        Me.curCalc_TNL_ST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_TNL_ST.TabIndex = 127
        Me.curCalc_TNL_ST.TabStop = False
        '
        'GenLabelEUR33
        '
        Me.GenLabelEUR33.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR33.Location = New System.Drawing.Point(555, 705)
        Me.GenLabelEUR33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR33.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR33.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR33.Name = "GenLabelEUR33"
        Me.GenLabelEUR33.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR33.TabIndex = 126
        Me.GenLabelEUR33.Text = "€"
        '
        'curCalc_TNL_LW
        '
        Me.curCalc_TNL_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_TNL_LW.EditValue = ""
        Me.curCalc_TNL_LW.Fehlermeldung = Nothing
        Me.curCalc_TNL_LW.HideValueByDisabling = False
        Me.curCalc_TNL_LW.IsError = False
        Me.curCalc_TNL_LW.IsPflichtfeld = False
        Me.curCalc_TNL_LW.IsReadOnly = True
        Me.curCalc_TNL_LW.KillValueByDisabling = True
        Me.curCalc_TNL_LW.Location = New System.Drawing.Point(460, 699)
        Me.curCalc_TNL_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_TNL_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_TNL_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_TNL_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_TNL_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_TNL_LW.Name = "curCalc_TNL_LW"
        Me.curCalc_TNL_LW.NullByDisabled = True
        Me.curCalc_TNL_LW.NumericFormat = "n2"
        Me.curCalc_TNL_LW.Precision = 2
        Me.curCalc_TNL_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_TNL_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_TNL_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_TNL_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_TNL_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_TNL_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_TNL_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_TNL_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_TNL_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_TNL_LW.Properties.AppearanceDisabled.Options.UseFont = True
    End Sub

End Class

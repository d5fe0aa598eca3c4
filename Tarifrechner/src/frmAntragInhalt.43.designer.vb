Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart45()

        Me.curRechenweg3_BB_F.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_BB_F.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_BB_F.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_BB_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_BB_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_BB_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_BB_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_BB_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_BB_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_BB_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_BB_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_BB_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_BB_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_BB_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_BB_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_BB_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_BB_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_BB_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_BB_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_BB_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_BB_F.Properties.AutoHeight = False
        Me.curRechenweg3_BB_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg3_BB_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_BB_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_BB_F.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_BB_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_BB_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_BB_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_BB_F.Properties.ReadOnly = True
        Me.curRechenweg3_BB_F.Round1000 = False
        Me.curRechenweg3_BB_F.ShowErrorMsg = True
        Me.curRechenweg3_BB_F.ShowZeroValue = False
        Me.curRechenweg3_BB_F.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_BB_F.TabIndex = 28
        Me.curRechenweg3_BB_F.TabStop = False
        '
        'curRechenweg3_VS_F
        '
        Me.curRechenweg3_VS_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_VS_F.EditValue = ""
        Me.curRechenweg3_VS_F.Fehlermeldung = Nothing
        Me.curRechenweg3_VS_F.HideValueByDisabling = False
        Me.curRechenweg3_VS_F.IsError = False
        Me.curRechenweg3_VS_F.IsPflichtfeld = False
        Me.curRechenweg3_VS_F.IsReadOnly = True
        Me.curRechenweg3_VS_F.KillValueByDisabling = True
        Me.curRechenweg3_VS_F.Location = New System.Drawing.Point(302, 212)
        Me.curRechenweg3_VS_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg3_VS_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_VS_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_VS_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_VS_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_VS_F.Name = "curRechenweg3_VS_F"
        Me.curRechenweg3_VS_F.NullByDisabled = True
        Me.curRechenweg3_VS_F.NumericFormat = "n2"
        Me.curRechenweg3_VS_F.Precision = 2
        Me.curRechenweg3_VS_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_VS_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_VS_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_F.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_VS_F.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_VS_F.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_VS_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_VS_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_VS_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_VS_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_VS_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_VS_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_VS_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_VS_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_VS_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_VS_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_VS_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_VS_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_VS_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_VS_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_VS_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_VS_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_VS_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_VS_F.Properties.AutoHeight = False
        Me.curRechenweg3_VS_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg3_VS_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_VS_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_VS_F.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_VS_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_VS_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_VS_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_VS_F.Properties.ReadOnly = True
        Me.curRechenweg3_VS_F.Round1000 = False
        Me.curRechenweg3_VS_F.ShowErrorMsg = True
        Me.curRechenweg3_VS_F.ShowZeroValue = False
        Me.curRechenweg3_VS_F.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_VS_F.TabIndex = 23
        Me.curRechenweg3_VS_F.TabStop = False
        '
        'curRechenweg3_NB_F
        '
        Me.curRechenweg3_NB_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_F.EditValue = ""
        Me.curRechenweg3_NB_F.Fehlermeldung = Nothing
        Me.curRechenweg3_NB_F.HideValueByDisabling = False
        Me.curRechenweg3_NB_F.IsError = False
        Me.curRechenweg3_NB_F.IsPflichtfeld = False
        Me.curRechenweg3_NB_F.IsReadOnly = True
        Me.curRechenweg3_NB_F.KillValueByDisabling = True
        Me.curRechenweg3_NB_F.Location = New System.Drawing.Point(302, 52)
        Me.curRechenweg3_NB_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg3_NB_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_NB_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_NB_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_NB_F.Name = "curRechenweg3_NB_F"
        Me.curRechenweg3_NB_F.NullByDisabled = True
        Me.curRechenweg3_NB_F.NumericFormat = "n2"
        Me.curRechenweg3_NB_F.Precision = 2
        Me.curRechenweg3_NB_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_NB_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_NB_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_F.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_NB_F.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_NB_F.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_NB_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_NB_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_NB_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_NB_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_NB_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_NB_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_NB_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_NB_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_NB_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_NB_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_NB_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_NB_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_F.Properties.AutoHeight = False
        Me.curRechenweg3_NB_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg3_NB_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_NB_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_F.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_NB_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_NB_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_NB_F.Properties.ReadOnly = True
        Me.curRechenweg3_NB_F.Round1000 = False
        Me.curRechenweg3_NB_F.ShowErrorMsg = True
        Me.curRechenweg3_NB_F.ShowZeroValue = False
        Me.curRechenweg3_NB_F.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_NB_F.TabIndex = 2
        Me.curRechenweg3_NB_F.TabStop = False
        '
        'pgCalcHinweise
        '
        Me.pgCalcHinweise.AutoScroll = True
        Me.pgCalcHinweise.Controls.Add(Me.objGewerbeHinweise)
        Me.pgCalcHinweise.FireScrollEventOnMouseWheel = True
        Me.pgCalcHinweise.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.pgCalcHinweise.Name = "pgCalcHinweise"
        Me.pgCalcHinweise.PageVisible = False
        Me.pgCalcHinweise.Size = New System.Drawing.Size(974, 418)
        Me.pgCalcHinweise.Text = "Hinweise"
        '
        'objGewerbeHinweise
        '
        Me.objGewerbeHinweise.AutoSize = True
        Me.objGewerbeHinweise.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objGewerbeHinweise.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGewerbeHinweise.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objGewerbeHinweise.Hinweis = Nothing
        Me.objGewerbeHinweise.HinweiseVorhanden = False
        Me.objGewerbeHinweise.Location = New System.Drawing.Point(0, 5)
        Me.objGewerbeHinweise.Margin = New System.Windows.Forms.Padding(5)
        Me.objGewerbeHinweise.Name = "objGewerbeHinweise"
        Me.objGewerbeHinweise.Size = New System.Drawing.Size(949, 527)
        Me.objGewerbeHinweise.TabIndex = 0
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.objBeitragsberechnung)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.PageVisible = False
        Me.XtraTabPage1.Size = New System.Drawing.Size(974, 418)
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'objBeitragsberechnung
        '
        Me.objBeitragsberechnung.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objBeitragsberechnung.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objBeitragsberechnung.Location = New System.Drawing.Point(32, 38)
        Me.objBeitragsberechnung.Name = "objBeitragsberechnung"
        Me.objBeitragsberechnung.Size = New System.Drawing.Size(944, 518)
        Me.objBeitragsberechnung.TabIndex = 0
        '
        'grpCalcJahresbeiträge
        '
        Me.grpCalcJahresbeiträge.AktivesPanel = False
        Me.grpCalcJahresbeiträge.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpCalcJahresbeiträge.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpCalcJahresbeiträge.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalcJahresbeiträge.Appearance.Options.UseBackColor = True
        Me.grpCalcJahresbeiträge.Appearance.Options.UseBorderColor = True
        Me.grpCalcJahresbeiträge.Appearance.Options.UseFont = True
        Me.grpCalcJahresbeiträge.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalcJahresbeiträge.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpCalcJahresbeiträge.AppearanceCaption.Options.UseFont = True
        Me.grpCalcJahresbeiträge.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalcJahresbeiträge.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpCalcJahresbeiträge.Controls.Add(Me.GenLabelEUR9)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.GenLabelEUR5)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.GenLabelEUR4)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.GenLabelEUR3)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.GenLabelEUR2)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.GenLabelEUR1)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.suffixBruttoBeitragBHV)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.lblJBB_ST)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.lblJBB_LW)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.curJBB_ED)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.curJBB_ST)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.lblJBB_ED)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.curJBB_LW)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.lblJBB_F)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.curJBB_F)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.lblJBB_GS)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.lblJBB_GL)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.curJBB_GS)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.lblJBB_GG)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.curJBB_GL)
        Me.grpCalcJahresbeiträge.Controls.Add(Me.curJBB_GG)
        Me.grpCalcJahresbeiträge.Label = "Jahresbruttobeiträge"
        Me.grpCalcJahresbeiträge.Location = New System.Drawing.Point(603, 5)
        Me.grpCalcJahresbeiträge.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalcJahresbeiträge.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalcJahresbeiträge.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpCalcJahresbeiträge.Name = "grpCalcJahresbeiträge"
        Me.grpCalcJahresbeiträge.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalcJahresbeiträge.Size = New System.Drawing.Size(348, 162)
        Me.grpCalcJahresbeiträge.TabIndex = 1
        '
        'GenLabelEUR9
        '
        Me.GenLabelEUR9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR9.Location = New System.Drawing.Point(327, 132)
        Me.GenLabelEUR9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR9.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR9.Name = "GenLabelEUR9"
        Me.GenLabelEUR9.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR9.TabIndex = 33
        Me.GenLabelEUR9.Text = "€"
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR5.Location = New System.Drawing.Point(327, 69)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR5.TabIndex = 29
        Me.GenLabelEUR5.Text = "€"
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR4.Location = New System.Drawing.Point(327, 35)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR4.TabIndex = 28
        Me.GenLabelEUR4.Text = "€"
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR3.Location = New System.Drawing.Point(159, 132)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR3.TabIndex = 27
        Me.GenLabelEUR3.Text = "€"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR2.Location = New System.Drawing.Point(159, 100)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR2.TabIndex = 26
        Me.GenLabelEUR2.Text = "€"
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(159, 68)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR1.TabIndex = 25
        Me.GenLabelEUR1.Text = "€"
        '
        'suffixBruttoBeitragBHV
        '
        Me.suffixBruttoBeitragBHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragBHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragBHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragBHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixBruttoBeitragBHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBruttoBeitragBHV.Location = New System.Drawing.Point(159, 36)
        Me.suffixBruttoBeitragBHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBruttoBeitragBHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBruttoBeitragBHV.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBruttoBeitragBHV.Name = "suffixBruttoBeitragBHV"
        Me.suffixBruttoBeitragBHV.Size = New System.Drawing.Size(8, 14)
        Me.suffixBruttoBeitragBHV.TabIndex = 24
        Me.suffixBruttoBeitragBHV.Text = "€"
        '
        'lblJBB_ST
        '
        Me.lblJBB_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblJBB_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJBB_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJBB_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblJBB_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblJBB_ST.Location = New System.Drawing.Point(17, 133)
        Me.lblJBB_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJBB_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJBB_ST.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblJBB_ST.Name = "lblJBB_ST"
        Me.lblJBB_ST.Size = New System.Drawing.Size(52, 16)
        Me.lblJBB_ST.TabIndex = 6
        Me.lblJBB_ST.Text = STURM
        Me.lblJBB_ST.ToolTip = "Sturm/Hagel"
        '
        'lblJBB_LW
        '
        Me.lblJBB_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblJBB_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJBB_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJBB_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblJBB_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblJBB_LW.Location = New System.Drawing.Point(17, 101)
        Me.lblJBB_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJBB_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJBB_LW.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblJBB_LW.Name = "lblJBB_LW"
        Me.lblJBB_LW.Size = New System.Drawing.Size(52, 16)
        Me.lblJBB_LW.TabIndex = 4
        Me.lblJBB_LW.Text = LEITUNGSWASSER
        Me.lblJBB_LW.ToolTip = "Leitungswasser"
        '
        'curJBB_ED
        '
        Me.curJBB_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_ED.EditValue = ""
        Me.curJBB_ED.Fehlermeldung = Nothing
        Me.curJBB_ED.HideValueByDisabling = True
        Me.curJBB_ED.IsError = False
        Me.curJBB_ED.IsPflichtfeld = False
        Me.curJBB_ED.IsReadOnly = True
        Me.curJBB_ED.KillValueByDisabling = True
        Me.curJBB_ED.Location = New System.Drawing.Point(75, 63)
        Me.curJBB_ED.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curJBB_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_ED.Name = "curJBB_ED"
        Me.curJBB_ED.NullByDisabled = True
        Me.curJBB_ED.NumericFormat = "n2"
        Me.curJBB_ED.Precision = 2
        Me.curJBB_ED.Properties.AllowFocused = False
        Me.curJBB_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_ED.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.curJBB_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ED.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_ED.Properties.Appearance.Options.UseFont = True
        Me.curJBB_ED.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_ED.Properties.AutoHeight = False
        Me.curJBB_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_ED.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_ED.Properties.ReadOnly = True
        Me.curJBB_ED.Round1000 = False
        Me.curJBB_ED.ShowErrorMsg = True
        Me.curJBB_ED.ShowZeroValue = False
        Me.curJBB_ED.Size = New System.Drawing.Size(80, 25)
        Me.curJBB_ED.TabIndex = 3
        Me.curJBB_ED.TabStop = False
        '
        'curJBB_ST
        '
        Me.curJBB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_ST.EditValue = ""
        Me.curJBB_ST.Fehlermeldung = Nothing
        Me.curJBB_ST.HideValueByDisabling = True
        Me.curJBB_ST.IsError = False
        Me.curJBB_ST.IsPflichtfeld = False
        Me.curJBB_ST.IsReadOnly = True
        Me.curJBB_ST.KillValueByDisabling = True
        Me.curJBB_ST.Location = New System.Drawing.Point(75, 127)
        Me.curJBB_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curJBB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_ST.Name = "curJBB_ST"
        Me.curJBB_ST.NullByDisabled = True
        Me.curJBB_ST.NumericFormat = "n2"
        Me.curJBB_ST.Precision = 2
        Me.curJBB_ST.Properties.AllowFocused = False
        Me.curJBB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_ST.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.curJBB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_ST.Properties.Appearance.Options.UseFont = True
        Me.curJBB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center

    End Sub

End Class

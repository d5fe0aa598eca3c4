Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
      Me.curCalc_VersSt_MVLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
      Me.curCalc_VersSt_MVLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
      Me.curCalc_VersSt_MVLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_VersSt_MVLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.curCalc_VersSt_MVLW.Properties.Appearance.Options.UseBackColor = True
      Me.curCalc_VersSt_MVLW.Properties.Appearance.Options.UseFont = True
      Me.curCalc_VersSt_MVLW.Properties.Appearance.Options.UseForeColor = True
      Me.curCalc_VersSt_MVLW.Properties.Appearance.Options.UseTextOptions = True
      Me.curCalc_VersSt_MVLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_VersSt_MVLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_VersSt_MVLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_VersSt_MVLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.curCalc_VersSt_MVLW.Properties.AppearanceDisabled.Options.UseBackColor = True
      Me.curCalc_VersSt_MVLW.Properties.AppearanceDisabled.Options.UseFont = True
      Me.curCalc_VersSt_MVLW.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.curCalc_VersSt_MVLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
      Me.curCalc_VersSt_MVLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
      Me.curCalc_VersSt_MVLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_VersSt_MVLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
      Me.curCalc_VersSt_MVLW.Properties.AppearanceFocused.Options.UseFont = True
      Me.curCalc_VersSt_MVLW.Properties.AppearanceFocused.Options.UseForeColor = True
      Me.curCalc_VersSt_MVLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_VersSt_MVLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_VersSt_MVLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
      Me.curCalc_VersSt_MVLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
      Me.curCalc_VersSt_MVLW.Properties.AppearanceReadOnly.Options.UseFont = True
      Me.curCalc_VersSt_MVLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
      Me.curCalc_VersSt_MVLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
      Me.curCalc_VersSt_MVLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_VersSt_MVLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
      Me.curCalc_VersSt_MVLW.Properties.AutoHeight = False
      Me.curCalc_VersSt_MVLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
      Me.curCalc_VersSt_MVLW.Properties.DisplayFormat.FormatString = "c2"
      Me.curCalc_VersSt_MVLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
      Me.curCalc_VersSt_MVLW.Properties.EditFormat.FormatString = "c2"
      Me.curCalc_VersSt_MVLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
      Me.curCalc_VersSt_MVLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.curCalc_VersSt_MVLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.curCalc_VersSt_MVLW.Properties.ReadOnly = True
      Me.curCalc_VersSt_MVLW.Round1000 = False
      Me.curCalc_VersSt_MVLW.ShowErrorMsg = True
      Me.curCalc_VersSt_MVLW.ShowZeroValue = False
      Me.curCalc_VersSt_MVLW.Size = New System.Drawing.Size(90, 25)
      Me.curCalc_VersSt_MVLW.TabIndex = 580
      Me.curCalc_VersSt_MVLW.TabStop = False
      '
      'GenLabelEUR44
      '
      Me.GenLabelEUR44.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
      Me.GenLabelEUR44.Appearance.ForeColor = System.Drawing.Color.Black
      Me.GenLabelEUR44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.GenLabelEUR44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.GenLabelEUR44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
      Me.GenLabelEUR44.Location = New System.Drawing.Point(435, 477)
      Me.GenLabelEUR44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.GenLabelEUR44.LookAndFeel.UseDefaultLookAndFeel = False
      Me.GenLabelEUR44.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
      Me.GenLabelEUR44.Name = "GenLabelEUR44"
      Me.GenLabelEUR44.Size = New System.Drawing.Size(8, 16)
      Me.GenLabelEUR44.TabIndex = 579
      Me.GenLabelEUR44.Text = "€"
      '
      'curCalc_VersSt_MVFE
      '
      Me.curCalc_VersSt_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.curCalc_VersSt_MVFE.EditValue = ""
      Me.curCalc_VersSt_MVFE.Fehlermeldung = Nothing
      Me.curCalc_VersSt_MVFE.HideValueByDisabling = False
      Me.curCalc_VersSt_MVFE.IsError = False
      Me.curCalc_VersSt_MVFE.IsPflichtfeld = False
      Me.curCalc_VersSt_MVFE.IsReadOnly = True
      Me.curCalc_VersSt_MVFE.KillValueByDisabling = True
      Me.curCalc_VersSt_MVFE.Location = New System.Drawing.Point(340, 471)
      Me.curCalc_VersSt_MVFE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
      Me.curCalc_VersSt_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
      Me.curCalc_VersSt_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.curCalc_VersSt_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
      Me.curCalc_VersSt_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
      Me.curCalc_VersSt_MVFE.Name = "curCalc_VersSt_MVFE"
      Me.curCalc_VersSt_MVFE.NullByDisabled = True
      Me.curCalc_VersSt_MVFE.NumericFormat = "n2"
      Me.curCalc_VersSt_MVFE.Precision = 2
      Me.curCalc_VersSt_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
      Me.curCalc_VersSt_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
      Me.curCalc_VersSt_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_VersSt_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.curCalc_VersSt_MVFE.Properties.Appearance.Options.UseBackColor = True
      Me.curCalc_VersSt_MVFE.Properties.Appearance.Options.UseFont = True
      Me.curCalc_VersSt_MVFE.Properties.Appearance.Options.UseForeColor = True
      Me.curCalc_VersSt_MVFE.Properties.Appearance.Options.UseTextOptions = True
      Me.curCalc_VersSt_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_VersSt_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_VersSt_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_VersSt_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.curCalc_VersSt_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
      Me.curCalc_VersSt_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
      Me.curCalc_VersSt_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.curCalc_VersSt_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
      Me.curCalc_VersSt_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
      Me.curCalc_VersSt_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_VersSt_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
      Me.curCalc_VersSt_MVFE.Properties.AppearanceFocused.Options.UseFont = True
      Me.curCalc_VersSt_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
      Me.curCalc_VersSt_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_VersSt_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_VersSt_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
      Me.curCalc_VersSt_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
      Me.curCalc_VersSt_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
      Me.curCalc_VersSt_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
      Me.curCalc_VersSt_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
      Me.curCalc_VersSt_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_VersSt_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
      Me.curCalc_VersSt_MVFE.Properties.AutoHeight = False
      Me.curCalc_VersSt_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
      Me.curCalc_VersSt_MVFE.Properties.DisplayFormat.FormatString = "c2"
      Me.curCalc_VersSt_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
      Me.curCalc_VersSt_MVFE.Properties.EditFormat.FormatString = "c2"
      Me.curCalc_VersSt_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
      Me.curCalc_VersSt_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.curCalc_VersSt_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.curCalc_VersSt_MVFE.Properties.ReadOnly = True
      Me.curCalc_VersSt_MVFE.Round1000 = False
      Me.curCalc_VersSt_MVFE.ShowErrorMsg = True
      Me.curCalc_VersSt_MVFE.ShowZeroValue = False
      Me.curCalc_VersSt_MVFE.Size = New System.Drawing.Size(90, 25)
      Me.curCalc_VersSt_MVFE.TabIndex = 578
      Me.curCalc_VersSt_MVFE.TabStop = False
      '
      'GenLabel40
      '
      Me.GenLabel40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.GenLabel40.Appearance.ForeColor = System.Drawing.Color.Black
      Me.GenLabel40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.GenLabel40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.GenLabel40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
      Me.GenLabel40.Location = New System.Drawing.Point(12, 477)
      Me.GenLabel40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.GenLabel40.LookAndFeel.UseDefaultLookAndFeel = False
      Me.GenLabel40.Margin = New System.Windows.Forms.Padding(4)
      Me.GenLabel40.Name = "GenLabel40"
      Me.GenLabel40.Size = New System.Drawing.Size(130, 14)
      Me.GenLabel40.TabIndex = 577
      Me.GenLabel40.Text = "Versicherungsteuer"
      '
      'GenLabelEUR45
      '
      Me.GenLabelEUR45.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
      Me.GenLabelEUR45.Appearance.ForeColor = System.Drawing.Color.Black
      Me.GenLabelEUR45.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.GenLabelEUR45.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.GenLabelEUR45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
      Me.GenLabelEUR45.Location = New System.Drawing.Point(675, 405)
      Me.GenLabelEUR45.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.GenLabelEUR45.LookAndFeel.UseDefaultLookAndFeel = False
      Me.GenLabelEUR45.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
      Me.GenLabelEUR45.Name = "GenLabelEUR45"
      Me.GenLabelEUR45.Size = New System.Drawing.Size(8, 16)
      Me.GenLabelEUR45.TabIndex = 576
      Me.GenLabelEUR45.Text = "€"
      '
      'curCalc_JNBeitrag_MVST
      '
      Me.curCalc_JNBeitrag_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.curCalc_JNBeitrag_MVST.EditValue = ""
      Me.curCalc_JNBeitrag_MVST.Fehlermeldung = Nothing
      Me.curCalc_JNBeitrag_MVST.HideValueByDisabling = False
      Me.curCalc_JNBeitrag_MVST.IsError = False
      Me.curCalc_JNBeitrag_MVST.IsPflichtfeld = False
      Me.curCalc_JNBeitrag_MVST.IsReadOnly = True
      Me.curCalc_JNBeitrag_MVST.KillValueByDisabling = True
      Me.curCalc_JNBeitrag_MVST.Location = New System.Drawing.Point(580, 399)
      Me.curCalc_JNBeitrag_MVST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
      Me.curCalc_JNBeitrag_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
      Me.curCalc_JNBeitrag_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.curCalc_JNBeitrag_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
      Me.curCalc_JNBeitrag_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
      Me.curCalc_JNBeitrag_MVST.Name = "curCalc_JNBeitrag_MVST"
      Me.curCalc_JNBeitrag_MVST.NullByDisabled = True
      Me.curCalc_JNBeitrag_MVST.NumericFormat = "n2"
      Me.curCalc_JNBeitrag_MVST.Precision = 2
      Me.curCalc_JNBeitrag_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
      Me.curCalc_JNBeitrag_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
      Me.curCalc_JNBeitrag_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVST.Properties.Appearance.Options.UseBackColor = True
      Me.curCalc_JNBeitrag_MVST.Properties.Appearance.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVST.Properties.Appearance.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVST.Properties.Appearance.Options.UseTextOptions = True
      Me.curCalc_JNBeitrag_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceDisabled.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceFocused.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_JNBeitrag_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
      Me.curCalc_JNBeitrag_MVST.Properties.AutoHeight = False
      Me.curCalc_JNBeitrag_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
      Me.curCalc_JNBeitrag_MVST.Properties.DisplayFormat.FormatString = "c2"
      Me.curCalc_JNBeitrag_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
      Me.curCalc_JNBeitrag_MVST.Properties.EditFormat.FormatString = "c2"
      Me.curCalc_JNBeitrag_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
      Me.curCalc_JNBeitrag_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.curCalc_JNBeitrag_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.curCalc_JNBeitrag_MVST.Properties.ReadOnly = True
      Me.curCalc_JNBeitrag_MVST.Round1000 = False
      Me.curCalc_JNBeitrag_MVST.ShowErrorMsg = True
      Me.curCalc_JNBeitrag_MVST.ShowZeroValue = False
      Me.curCalc_JNBeitrag_MVST.Size = New System.Drawing.Size(90, 25)
      Me.curCalc_JNBeitrag_MVST.TabIndex = 575
      Me.curCalc_JNBeitrag_MVST.TabStop = False
      '
      'GenLabelEUR46
      '
      Me.GenLabelEUR46.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
      Me.GenLabelEUR46.Appearance.ForeColor = System.Drawing.Color.Black
      Me.GenLabelEUR46.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.GenLabelEUR46.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.GenLabelEUR46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
      Me.GenLabelEUR46.Location = New System.Drawing.Point(555, 405)
      Me.GenLabelEUR46.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.GenLabelEUR46.LookAndFeel.UseDefaultLookAndFeel = False
      Me.GenLabelEUR46.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
      Me.GenLabelEUR46.Name = "GenLabelEUR46"
      Me.GenLabelEUR46.Size = New System.Drawing.Size(8, 16)
      Me.GenLabelEUR46.TabIndex = 574
      Me.GenLabelEUR46.Text = "€"
      '
      'curCalc_JNBeitrag_MVLW
      '
      Me.curCalc_JNBeitrag_MVLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.curCalc_JNBeitrag_MVLW.EditValue = ""
      Me.curCalc_JNBeitrag_MVLW.Fehlermeldung = Nothing
      Me.curCalc_JNBeitrag_MVLW.HideValueByDisabling = False
      Me.curCalc_JNBeitrag_MVLW.IsError = False
      Me.curCalc_JNBeitrag_MVLW.IsPflichtfeld = False
      Me.curCalc_JNBeitrag_MVLW.IsReadOnly = True
      Me.curCalc_JNBeitrag_MVLW.KillValueByDisabling = True
      Me.curCalc_JNBeitrag_MVLW.Location = New System.Drawing.Point(460, 399)
      Me.curCalc_JNBeitrag_MVLW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
      Me.curCalc_JNBeitrag_MVLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
      Me.curCalc_JNBeitrag_MVLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.curCalc_JNBeitrag_MVLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
      Me.curCalc_JNBeitrag_MVLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
      Me.curCalc_JNBeitrag_MVLW.Name = "curCalc_JNBeitrag_MVLW"
      Me.curCalc_JNBeitrag_MVLW.NullByDisabled = True
      Me.curCalc_JNBeitrag_MVLW.NumericFormat = "n2"
      Me.curCalc_JNBeitrag_MVLW.Precision = 2
      Me.curCalc_JNBeitrag_MVLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
      Me.curCalc_JNBeitrag_MVLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
      Me.curCalc_JNBeitrag_MVLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVLW.Properties.Appearance.Options.UseBackColor = True
      Me.curCalc_JNBeitrag_MVLW.Properties.Appearance.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVLW.Properties.Appearance.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVLW.Properties.Appearance.Options.UseTextOptions = True
      Me.curCalc_JNBeitrag_MVLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceDisabled.Options.UseBackColor = True
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceDisabled.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceFocused.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceFocused.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceReadOnly.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_JNBeitrag_MVLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
      Me.curCalc_JNBeitrag_MVLW.Properties.AutoHeight = False
      Me.curCalc_JNBeitrag_MVLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
      Me.curCalc_JNBeitrag_MVLW.Properties.DisplayFormat.FormatString = "c2"
      Me.curCalc_JNBeitrag_MVLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
      Me.curCalc_JNBeitrag_MVLW.Properties.EditFormat.FormatString = "c2"
      Me.curCalc_JNBeitrag_MVLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
      Me.curCalc_JNBeitrag_MVLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.curCalc_JNBeitrag_MVLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.curCalc_JNBeitrag_MVLW.Properties.ReadOnly = True
      Me.curCalc_JNBeitrag_MVLW.Round1000 = False
      Me.curCalc_JNBeitrag_MVLW.ShowErrorMsg = True
      Me.curCalc_JNBeitrag_MVLW.ShowZeroValue = False
      Me.curCalc_JNBeitrag_MVLW.Size = New System.Drawing.Size(90, 25)
      Me.curCalc_JNBeitrag_MVLW.TabIndex = 573
      Me.curCalc_JNBeitrag_MVLW.TabStop = False
      '
      'GenLabelEUR47
      '
      Me.GenLabelEUR47.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
      Me.GenLabelEUR47.Appearance.ForeColor = System.Drawing.Color.Black
      Me.GenLabelEUR47.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.GenLabelEUR47.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.GenLabelEUR47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
      Me.GenLabelEUR47.Location = New System.Drawing.Point(435, 405)
      Me.GenLabelEUR47.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.GenLabelEUR47.LookAndFeel.UseDefaultLookAndFeel = False
      Me.GenLabelEUR47.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
      Me.GenLabelEUR47.Name = "GenLabelEUR47"
      Me.GenLabelEUR47.Size = New System.Drawing.Size(8, 16)
      Me.GenLabelEUR47.TabIndex = 572
      Me.GenLabelEUR47.Text = "€"
      '
      'curCalc_JNBeitrag_MVFE
      '
      Me.curCalc_JNBeitrag_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.curCalc_JNBeitrag_MVFE.EditValue = ""
      Me.curCalc_JNBeitrag_MVFE.Fehlermeldung = Nothing
      Me.curCalc_JNBeitrag_MVFE.HideValueByDisabling = False
      Me.curCalc_JNBeitrag_MVFE.IsError = False
      Me.curCalc_JNBeitrag_MVFE.IsPflichtfeld = False
      Me.curCalc_JNBeitrag_MVFE.IsReadOnly = True
      Me.curCalc_JNBeitrag_MVFE.KillValueByDisabling = True
      Me.curCalc_JNBeitrag_MVFE.Location = New System.Drawing.Point(340, 399)
      Me.curCalc_JNBeitrag_MVFE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
      Me.curCalc_JNBeitrag_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
      Me.curCalc_JNBeitrag_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.curCalc_JNBeitrag_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
      Me.curCalc_JNBeitrag_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
      Me.curCalc_JNBeitrag_MVFE.Name = "curCalc_JNBeitrag_MVFE"
      Me.curCalc_JNBeitrag_MVFE.NullByDisabled = True
      Me.curCalc_JNBeitrag_MVFE.NumericFormat = "n2"
      Me.curCalc_JNBeitrag_MVFE.Precision = 2
      Me.curCalc_JNBeitrag_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
      Me.curCalc_JNBeitrag_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
      Me.curCalc_JNBeitrag_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVFE.Properties.Appearance.Options.UseBackColor = True
      Me.curCalc_JNBeitrag_MVFE.Properties.Appearance.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVFE.Properties.Appearance.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVFE.Properties.Appearance.Options.UseTextOptions = True
      Me.curCalc_JNBeitrag_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceFocused.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_JNBeitrag_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
      Me.curCalc_JNBeitrag_MVFE.Properties.AutoHeight = False
      Me.curCalc_JNBeitrag_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
      Me.curCalc_JNBeitrag_MVFE.Properties.DisplayFormat.FormatString = "c2"
      Me.curCalc_JNBeitrag_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
      Me.curCalc_JNBeitrag_MVFE.Properties.EditFormat.FormatString = "c2"
      Me.curCalc_JNBeitrag_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
      Me.curCalc_JNBeitrag_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.curCalc_JNBeitrag_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
      Me.curCalc_JNBeitrag_MVFE.Properties.ReadOnly = True
      Me.curCalc_JNBeitrag_MVFE.Round1000 = False
      Me.curCalc_JNBeitrag_MVFE.ShowErrorMsg = True
      Me.curCalc_JNBeitrag_MVFE.ShowZeroValue = False
      Me.curCalc_JNBeitrag_MVFE.Size = New System.Drawing.Size(90, 25)
      Me.curCalc_JNBeitrag_MVFE.TabIndex = 571
      Me.curCalc_JNBeitrag_MVFE.TabStop = False
      '
      'GenLabel41
      '
      Me.GenLabel41.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.GenLabel41.Appearance.ForeColor = System.Drawing.Color.Black
      Me.GenLabel41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.GenLabel41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.GenLabel41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
      Me.GenLabel41.Location = New System.Drawing.Point(12, 405)
      Me.GenLabel41.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.GenLabel41.LookAndFeel.UseDefaultLookAndFeel = False
      Me.GenLabel41.Margin = New System.Windows.Forms.Padding(4)
      Me.GenLabel41.Name = "GenLabel41"
      Me.GenLabel41.Size = New System.Drawing.Size(270, 14)
      Me.GenLabel41.TabIndex = 570
      Me.GenLabel41.Text = "Jahresnettobeitrag (ggf. Mindestbeitrag)"
      '
      'GenLabelEUR48
      '
      Me.GenLabelEUR48.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
      Me.GenLabelEUR48.Appearance.ForeColor = System.Drawing.Color.Black
      Me.GenLabelEUR48.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.GenLabelEUR48.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.GenLabelEUR48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
      Me.GenLabelEUR48.Location = New System.Drawing.Point(675, 373)
      Me.GenLabelEUR48.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      Me.GenLabelEUR48.LookAndFeel.UseDefaultLookAndFeel = False
      Me.GenLabelEUR48.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
      Me.GenLabelEUR48.Name = "GenLabelEUR48"
      Me.GenLabelEUR48.Size = New System.Drawing.Size(8, 16)
      Me.GenLabelEUR48.TabIndex = 569
      Me.GenLabelEUR48.Text = "€"
      '
      'curCalc_DNL_MVST
      '
      Me.curCalc_DNL_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.curCalc_DNL_MVST.EditValue = ""
      Me.curCalc_DNL_MVST.Fehlermeldung = Nothing
      Me.curCalc_DNL_MVST.HideValueByDisabling = False
      Me.curCalc_DNL_MVST.IsError = False
      Me.curCalc_DNL_MVST.IsPflichtfeld = False
      Me.curCalc_DNL_MVST.IsReadOnly = True
      Me.curCalc_DNL_MVST.KillValueByDisabling = True
      Me.curCalc_DNL_MVST.Location = New System.Drawing.Point(580, 367)
      Me.curCalc_DNL_MVST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
      Me.curCalc_DNL_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
      Me.curCalc_DNL_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.curCalc_DNL_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
      Me.curCalc_DNL_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
      Me.curCalc_DNL_MVST.Name = "curCalc_DNL_MVST"
      Me.curCalc_DNL_MVST.NullByDisabled = True
      Me.curCalc_DNL_MVST.NumericFormat = "n2"
      Me.curCalc_DNL_MVST.Precision = 2
      Me.curCalc_DNL_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
      Me.curCalc_DNL_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
      Me.curCalc_DNL_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_DNL_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.curCalc_DNL_MVST.Properties.Appearance.Options.UseBackColor = True
      Me.curCalc_DNL_MVST.Properties.Appearance.Options.UseFont = True
      Me.curCalc_DNL_MVST.Properties.Appearance.Options.UseForeColor = True
      Me.curCalc_DNL_MVST.Properties.Appearance.Options.UseTextOptions = True
      Me.curCalc_DNL_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.curCalc_DNL_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
      Me.curCalc_DNL_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
      Me.curCalc_DNL_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.curCalc_DNL_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
      Me.curCalc_DNL_MVST.Properties.AppearanceDisabled.Options.UseFont = True
      Me.curCalc_DNL_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.curCalc_DNL_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
      Me.curCalc_DNL_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    End Sub

End Class

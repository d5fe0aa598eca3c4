Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Wichtig: Für den Designer erforderlich
    'Kann mit dem Designer geändert werden.  
    'Nicht mit dem Code-Editor ändern.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.curCalc_DNL_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_DNL_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_DNL_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_DNL_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_DNL_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_DNL_GL.Name = "curCalc_DNL_GL"
        Me.curCalc_DNL_GL.NullByDisabled = True
        Me.curCalc_DNL_GL.NumericFormat = "n2"
        Me.curCalc_DNL_GL.Precision = 2
        Me.curCalc_DNL_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_DNL_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_DNL_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_DNL_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_DNL_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_DNL_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_DNL_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_DNL_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_DNL_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_DNL_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_DNL_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_DNL_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_DNL_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_DNL_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_DNL_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_DNL_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_DNL_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_DNL_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_DNL_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_DNL_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_DNL_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_DNL_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_DNL_GL.Properties.AutoHeight = False
        Me.curCalc_DNL_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_DNL_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_DNL_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_DNL_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_DNL_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_DNL_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_DNL_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_DNL_GL.Properties.ReadOnly = True
        Me.curCalc_DNL_GL.Round1000 = False
        Me.curCalc_DNL_GL.ShowErrorMsg = True
        Me.curCalc_DNL_GL.ShowZeroValue = False
        Me.curCalc_DNL_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_DNL_GL.TabIndex = 564
        Me.curCalc_DNL_GL.TabStop = False
        '
        'GenLabel82
        '
        Me.GenLabel82.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel82.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel82.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel82.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel82.Location = New System.Drawing.Point(12, 567)
        Me.GenLabel82.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel82.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel82.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel82.Name = "GenLabel82"
        Me.GenLabel82.Size = New System.Drawing.Size(150, 14)
        Me.GenLabel82.TabIndex = 598
        Me.GenLabel82.Text = "Tarifnachlass in Prozent"
        '
        'GenLabel84
        '
        Me.GenLabel84.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel84.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel84.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel84.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel84.Location = New System.Drawing.Point(404, 568)
        Me.GenLabel84.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel84.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel84.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel84.Name = "GenLabel84"
        Me.GenLabel84.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel84.TabIndex = 600
        Me.GenLabel84.Text = "%"
        '
        'perCalc_TNL_GL
        '
        Me.perCalc_TNL_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_TNL_GL.EditValue = ""
        Me.perCalc_TNL_GL.Fehlermeldung = Nothing
        Me.perCalc_TNL_GL.HideValueByDisabling = False
        Me.perCalc_TNL_GL.IsError = False
        Me.perCalc_TNL_GL.IsPflichtfeld = False
        Me.perCalc_TNL_GL.IsReadOnly = True
        Me.perCalc_TNL_GL.KillValueByDisabling = True
        Me.perCalc_TNL_GL.Location = New System.Drawing.Point(340, 563)
        Me.perCalc_TNL_GL.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_TNL_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_TNL_GL.MinValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.perCalc_TNL_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_TNL_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_TNL_GL.Name = "perCalc_TNL_GL"
        Me.perCalc_TNL_GL.NullByDisabled = True
        Me.perCalc_TNL_GL.NumericFormat = "n1"
        Me.perCalc_TNL_GL.Precision = 1
        Me.perCalc_TNL_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_TNL_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_TNL_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_GL.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_TNL_GL.Properties.Appearance.Options.UseFont = True
        Me.perCalc_TNL_GL.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_TNL_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_TNL_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_TNL_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_TNL_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_TNL_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_TNL_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_TNL_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_TNL_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_TNL_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_TNL_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_TNL_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_TNL_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_TNL_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_TNL_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_TNL_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_TNL_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_TNL_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_TNL_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_TNL_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_TNL_GL.Properties.AutoHeight = False
        Me.perCalc_TNL_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_TNL_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_TNL_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_TNL_GL.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_TNL_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_TNL_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_TNL_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_TNL_GL.Properties.ReadOnly = True
        Me.perCalc_TNL_GL.Round1000 = False
        Me.perCalc_TNL_GL.ShowErrorMsg = True
        Me.perCalc_TNL_GL.ShowZeroValue = False
        Me.perCalc_TNL_GL.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_TNL_GL.TabIndex = 599
        Me.perCalc_TNL_GL.TabStop = False
        '
        'GenLabelEUR59
        '
        Me.GenLabelEUR59.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR59.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR59.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR59.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR59.Location = New System.Drawing.Point(435, 537)
        Me.GenLabelEUR59.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR59.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR59.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR59.Name = "GenLabelEUR59"
        Me.GenLabelEUR59.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR59.TabIndex = 593
        Me.GenLabelEUR59.Text = "€"
        '
        'curCalc_TNL_GL
        '
        Me.curCalc_TNL_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_TNL_GL.EditValue = ""
        Me.curCalc_TNL_GL.Fehlermeldung = Nothing
        Me.curCalc_TNL_GL.HideValueByDisabling = False
        Me.curCalc_TNL_GL.IsError = False
        Me.curCalc_TNL_GL.IsPflichtfeld = False
        Me.curCalc_TNL_GL.IsReadOnly = True
        Me.curCalc_TNL_GL.KillValueByDisabling = True
        Me.curCalc_TNL_GL.Location = New System.Drawing.Point(340, 531)
        Me.curCalc_TNL_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_TNL_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_TNL_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_TNL_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_TNL_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_TNL_GL.Name = "curCalc_TNL_GL"
        Me.curCalc_TNL_GL.NullByDisabled = True
        Me.curCalc_TNL_GL.NumericFormat = "n2"
        Me.curCalc_TNL_GL.Precision = 2
        Me.curCalc_TNL_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_TNL_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_TNL_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_TNL_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_TNL_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_TNL_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_TNL_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_TNL_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_TNL_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_TNL_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_TNL_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_TNL_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_TNL_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_TNL_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_TNL_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_TNL_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_TNL_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_TNL_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_TNL_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_TNL_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_TNL_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_TNL_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_TNL_GL.Properties.AutoHeight = False
        Me.curCalc_TNL_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_TNL_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_TNL_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_TNL_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_TNL_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_TNL_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_TNL_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_TNL_GL.Properties.ReadOnly = True
        Me.curCalc_TNL_GL.Round1000 = False
        Me.curCalc_TNL_GL.ShowErrorMsg = True
        Me.curCalc_TNL_GL.ShowZeroValue = False
        Me.curCalc_TNL_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_TNL_GL.TabIndex = 592
        Me.curCalc_TNL_GL.TabStop = False
        '
        'GenLabel86
        '
        Me.GenLabel86.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel86.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel86.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel86.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel86.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel86.Location = New System.Drawing.Point(12, 537)
        Me.GenLabel86.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel86.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel86.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel86.Name = "GenLabel86"
        Me.GenLabel86.Size = New System.Drawing.Size(250, 14)
        Me.GenLabel86.TabIndex = 591
        Me.GenLabel86.Text = "Tarifnachlass (im Beitrag berücksichtigt)"
        '
        'GenLabelEUR62
        '
        Me.GenLabelEUR62.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR62.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR62.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR62.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR62.Location = New System.Drawing.Point(435, 501)
        Me.GenLabelEUR62.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR62.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR62.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR62.Name = "GenLabelEUR62"
        Me.GenLabelEUR62.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR62.TabIndex = 586
        Me.GenLabelEUR62.Text = "€"
        '
        'curCalc_JBBeitrag_GL
        '
        Me.curCalc_JBBeitrag_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JBBeitrag_GL.EditValue = ""
        Me.curCalc_JBBeitrag_GL.Fehlermeldung = Nothing
        Me.curCalc_JBBeitrag_GL.HideValueByDisabling = False
        Me.curCalc_JBBeitrag_GL.IsError = False
        Me.curCalc_JBBeitrag_GL.IsPflichtfeld = False
        Me.curCalc_JBBeitrag_GL.IsReadOnly = True
        Me.curCalc_JBBeitrag_GL.KillValueByDisabling = True
        Me.curCalc_JBBeitrag_GL.Location = New System.Drawing.Point(340, 495)
        Me.curCalc_JBBeitrag_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_JBBeitrag_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_JBBeitrag_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JBBeitrag_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_JBBeitrag_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_JBBeitrag_GL.Name = "curCalc_JBBeitrag_GL"
        Me.curCalc_JBBeitrag_GL.NullByDisabled = True
        Me.curCalc_JBBeitrag_GL.NumericFormat = "n2"
        Me.curCalc_JBBeitrag_GL.Precision = 2
        Me.curCalc_JBBeitrag_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_JBBeitrag_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_JBBeitrag_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_JBBeitrag_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JBBeitrag_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JBBeitrag_GL.Properties.AutoHeight = False
        Me.curCalc_JBBeitrag_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_JBBeitrag_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_JBBeitrag_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JBBeitrag_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_JBBeitrag_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JBBeitrag_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_JBBeitrag_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_JBBeitrag_GL.Properties.ReadOnly = True
        Me.curCalc_JBBeitrag_GL.Round1000 = False
        Me.curCalc_JBBeitrag_GL.ShowErrorMsg = True
        Me.curCalc_JBBeitrag_GL.ShowZeroValue = False
        Me.curCalc_JBBeitrag_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_JBBeitrag_GL.TabIndex = 585
        Me.curCalc_JBBeitrag_GL.TabStop = False
        '
        'GenLabel87
        '
        Me.GenLabel87.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel87.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel87.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel87.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel87.Location = New System.Drawing.Point(12, 501)
        Me.GenLabel87.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel87.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel87.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel87.Name = "GenLabel87"
        Me.GenLabel87.Size = New System.Drawing.Size(131, 14)
        Me.GenLabel87.TabIndex = 584
        Me.GenLabel87.Text = "Jahresbruttobeitrag"
        '
        'GenLabelEUR65
        '
        Me.GenLabelEUR65.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR65.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR65.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR65.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR65.Location = New System.Drawing.Point(435, 469)
        Me.GenLabelEUR65.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR65.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR65.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR65.Name = "GenLabelEUR65"
        Me.GenLabelEUR65.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR65.TabIndex = 579
        Me.GenLabelEUR65.Text = "€"
        '
        'curCalc_VersSt_GL
        '
        Me.curCalc_VersSt_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_VersSt_GL.EditValue = ""
        Me.curCalc_VersSt_GL.Fehlermeldung = Nothing
        Me.curCalc_VersSt_GL.HideValueByDisabling = False
        Me.curCalc_VersSt_GL.IsError = False
        Me.curCalc_VersSt_GL.IsPflichtfeld = False
        Me.curCalc_VersSt_GL.IsReadOnly = True
        Me.curCalc_VersSt_GL.KillValueByDisabling = True
        Me.curCalc_VersSt_GL.Location = New System.Drawing.Point(340, 463)
        Me.curCalc_VersSt_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_VersSt_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_VersSt_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_VersSt_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_VersSt_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_VersSt_GL.Name = "curCalc_VersSt_GL"
        Me.curCalc_VersSt_GL.NullByDisabled = True
        Me.curCalc_VersSt_GL.NumericFormat = "n2"
        Me.curCalc_VersSt_GL.Precision = 2
        Me.curCalc_VersSt_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_VersSt_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_VersSt_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_VersSt_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_VersSt_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_VersSt_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_VersSt_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_VersSt_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_VersSt_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_VersSt_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_VersSt_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_VersSt_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_VersSt_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_VersSt_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_VersSt_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_VersSt_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_VersSt_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_VersSt_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_VersSt_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_VersSt_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_VersSt_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_VersSt_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_VersSt_GL.Properties.AutoHeight = False
        Me.curCalc_VersSt_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_VersSt_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_VersSt_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_VersSt_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_VersSt_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_VersSt_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_VersSt_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_VersSt_GL.Properties.ReadOnly = True
        Me.curCalc_VersSt_GL.Round1000 = False
        Me.curCalc_VersSt_GL.ShowErrorMsg = True
        Me.curCalc_VersSt_GL.ShowZeroValue = False
        Me.curCalc_VersSt_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_VersSt_GL.TabIndex = 578
        Me.curCalc_VersSt_GL.TabStop = False
        '
        'GenLabel88
        '
        Me.GenLabel88.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel88.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel88.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel88.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel88.Location = New System.Drawing.Point(12, 469)
        Me.GenLabel88.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel88.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel88.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel88.Name = "GenLabel88"
        Me.GenLabel88.Size = New System.Drawing.Size(130, 14)
        Me.GenLabel88.TabIndex = 577
        Me.GenLabel88.Text = "Versicherungsteuer"
        '
        'GenLabelEUR71
        '
        Me.GenLabelEUR71.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR71.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR71.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR71.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR71.Location = New System.Drawing.Point(435, 437)
        Me.GenLabelEUR71.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR71.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR71.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR71.Name = "GenLabelEUR71"
        Me.GenLabelEUR71.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR71.TabIndex = 572
        Me.GenLabelEUR71.Text = "€"
        '
        'curCalc_JNBeitrag_GL
        '
        Me.curCalc_JNBeitrag_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_GL.EditValue = ""
        Me.curCalc_JNBeitrag_GL.Fehlermeldung = Nothing
        Me.curCalc_JNBeitrag_GL.HideValueByDisabling = False
        Me.curCalc_JNBeitrag_GL.IsError = False
        Me.curCalc_JNBeitrag_GL.IsPflichtfeld = False
        Me.curCalc_JNBeitrag_GL.IsReadOnly = True
        Me.curCalc_JNBeitrag_GL.KillValueByDisabling = True
        Me.curCalc_JNBeitrag_GL.Location = New System.Drawing.Point(340, 431)
        Me.curCalc_JNBeitrag_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_JNBeitrag_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_JNBeitrag_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_JNBeitrag_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_JNBeitrag_GL.Name = "curCalc_JNBeitrag_GL"
        Me.curCalc_JNBeitrag_GL.NullByDisabled = True
        Me.curCalc_JNBeitrag_GL.NumericFormat = "n2"
    End Sub

End Class

Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart43()
        '
        'curRechenweg3_NB_F_Min
        '
        Me.curRechenweg3_NB_F_Min.Location = New System.Drawing.Point(302, 116)
        Me.curRechenweg3_NB_F_Min.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg3_NB_F_Min.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_NB_F_Min.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_F_Min.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_NB_F_Min.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_NB_F_Min.Name = "curRechenweg3_NB_F_Min"
        Me.curRechenweg3_NB_F_Min.NullByDisabled = True
        Me.curRechenweg3_NB_F_Min.NumericFormat = "n2"
        Me.curRechenweg3_NB_F_Min.Precision = 2
        Me.curRechenweg3_NB_F_Min.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_NB_F_Min.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_NB_F_Min.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_F_Min.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_F_Min.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_NB_F_Min.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_NB_F_Min.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_NB_F_Min.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_NB_F_Min.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_F_Min.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_F_Min.Properties.AutoHeight = False
        Me.curRechenweg3_NB_F_Min.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg3_NB_F_Min.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_NB_F_Min.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_F_Min.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_NB_F_Min.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_F_Min.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_NB_F_Min.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_NB_F_Min.Properties.ReadOnly = True
        Me.curRechenweg3_NB_F_Min.Round1000 = False
        Me.curRechenweg3_NB_F_Min.ShowErrorMsg = True
        Me.curRechenweg3_NB_F_Min.ShowZeroValue = False
        Me.curRechenweg3_NB_F_Min.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_NB_F_Min.TabIndex = 17
        Me.curRechenweg3_NB_F_Min.TabStop = False
        '
        'curRechenweg3_BB
        '
        Me.curRechenweg3_BB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_BB.EditValue = ""
        Me.curRechenweg3_BB.Fehlermeldung = Nothing
        Me.curRechenweg3_BB.HideValueByDisabling = False
        Me.curRechenweg3_BB.IsError = False
        Me.curRechenweg3_BB.IsPflichtfeld = False
        Me.curRechenweg3_BB.IsReadOnly = True
        Me.curRechenweg3_BB.KillValueByDisabling = True
        Me.curRechenweg3_BB.Location = New System.Drawing.Point(832, 244)
        Me.curRechenweg3_BB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg3_BB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_BB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_BB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_BB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_BB.Name = "curRechenweg3_BB"
        Me.curRechenweg3_BB.NullByDisabled = True
        Me.curRechenweg3_BB.NumericFormat = "n2"
        Me.curRechenweg3_BB.Precision = 2
        Me.curRechenweg3_BB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_BB.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_BB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_BB.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_BB.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_BB.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_BB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_BB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_BB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_BB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_BB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_BB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_BB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_BB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_BB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_BB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_BB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_BB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_BB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_BB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_BB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_BB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_BB.Properties.AutoHeight = False
        Me.curRechenweg3_BB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg3_BB.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_BB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_BB.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_BB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_BB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_BB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_BB.Properties.ReadOnly = True
        Me.curRechenweg3_BB.Round1000 = False
        Me.curRechenweg3_BB.ShowErrorMsg = True
        Me.curRechenweg3_BB.ShowZeroValue = False
        Me.curRechenweg3_BB.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_BB.TabIndex = 32
        Me.curRechenweg3_BB.TabStop = False
        '
        'curRechenweg3_NB
        '
        Me.curRechenweg3_NB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB.EditValue = ""
        Me.curRechenweg3_NB.Fehlermeldung = Nothing
        Me.curRechenweg3_NB.HideValueByDisabling = False
        Me.curRechenweg3_NB.IsError = False
        Me.curRechenweg3_NB.IsPflichtfeld = False
        Me.curRechenweg3_NB.IsReadOnly = True
        Me.curRechenweg3_NB.KillValueByDisabling = True
        Me.curRechenweg3_NB.Location = New System.Drawing.Point(832, 52)
        Me.curRechenweg3_NB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg3_NB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_NB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_NB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_NB.Name = "curRechenweg3_NB"
        Me.curRechenweg3_NB.NullByDisabled = True
        Me.curRechenweg3_NB.NumericFormat = "n2"
        Me.curRechenweg3_NB.Precision = 2
        Me.curRechenweg3_NB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_NB.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_NB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_NB.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_NB.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_NB.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_NB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_NB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_NB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_NB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_NB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_NB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_NB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_NB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_NB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_NB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_NB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB.Properties.AutoHeight = False
        Me.curRechenweg3_NB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg3_NB.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_NB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_NB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_NB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_NB.Properties.ReadOnly = True
        Me.curRechenweg3_NB.Round1000 = False
        Me.curRechenweg3_NB.ShowErrorMsg = True
        Me.curRechenweg3_NB.ShowZeroValue = False
        Me.curRechenweg3_NB.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_NB.TabIndex = 9
        Me.curRechenweg3_NB.TabStop = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl8.Location = New System.Drawing.Point(620, 32)
        Me.LabelControl8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(92, 14)
        Me.LabelControl8.TabIndex = 7
        Me.LabelControl8.Text = "ST/Elementar"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl9.Location = New System.Drawing.Point(514, 32)
        Me.LabelControl9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl9.TabIndex = 5
        Me.LabelControl9.Text = LEITUNGSWASSER
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl15.Location = New System.Drawing.Point(408, 32)
        Me.LabelControl15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(17, 14)
        Me.LabelControl15.TabIndex = 3
        Me.LabelControl15.Text = EINBRUCH
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl27.Location = New System.Drawing.Point(304, 32)
        Me.LabelControl27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(15, 14)
        Me.LabelControl27.TabIndex = 1
        Me.LabelControl27.Text = FEUER
        '
        'lblRechenweg3_Inhalt
        '
        Me.lblRechenweg3_Inhalt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg3_Inhalt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg3_Inhalt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg3_Inhalt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg3_Inhalt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRechenweg3_Inhalt.Location = New System.Drawing.Point(12, 55)
        Me.lblRechenweg3_Inhalt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg3_Inhalt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg3_Inhalt.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg3_Inhalt.Name = "lblRechenweg3_Inhalt"
        Me.lblRechenweg3_Inhalt.Size = New System.Drawing.Size(233, 14)
        Me.lblRechenweg3_Inhalt.TabIndex = 0
        Me.lblRechenweg3_Inhalt.Text = "Jahresnettobeitrag Inhalt (gemäß 1.)"
        '
        'lblRechenweg3_Brutto
        '
        Me.lblRechenweg3_Brutto.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg3_Brutto.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg3_Brutto.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg3_Brutto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg3_Brutto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRechenweg3_Brutto.Location = New System.Drawing.Point(12, 249)
        Me.lblRechenweg3_Brutto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg3_Brutto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg3_Brutto.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg3_Brutto.Name = "lblRechenweg3_Brutto"
        Me.lblRechenweg3_Brutto.Size = New System.Drawing.Size(131, 14)
        Me.lblRechenweg3_Brutto.TabIndex = 27
        Me.lblRechenweg3_Brutto.Text = "Jahresbruttobeitrag"
        '
        'lblRechenweg3_VersSt
        '
        Me.lblRechenweg3_VersSt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg3_VersSt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg3_VersSt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg3_VersSt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg3_VersSt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRechenweg3_VersSt.Location = New System.Drawing.Point(12, 217)
        Me.lblRechenweg3_VersSt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg3_VersSt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg3_VersSt.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg3_VersSt.Name = "lblRechenweg3_VersSt"
        Me.lblRechenweg3_VersSt.Size = New System.Drawing.Size(123, 14)
        Me.lblRechenweg3_VersSt.TabIndex = 22
        Me.lblRechenweg3_VersSt.Text = "Versicherungsteuer"
        '
        'curRechenweg3_BB_ST
        '
        Me.curRechenweg3_BB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_BB_ST.EditValue = ""
        Me.curRechenweg3_BB_ST.Fehlermeldung = Nothing
        Me.curRechenweg3_BB_ST.HideValueByDisabling = False
        Me.curRechenweg3_BB_ST.IsError = False
        Me.curRechenweg3_BB_ST.IsPflichtfeld = False
        Me.curRechenweg3_BB_ST.IsReadOnly = True
        Me.curRechenweg3_BB_ST.KillValueByDisabling = True
        Me.curRechenweg3_BB_ST.Location = New System.Drawing.Point(620, 244)
        Me.curRechenweg3_BB_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg3_BB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_BB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_BB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_BB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_BB_ST.Name = "curRechenweg3_BB_ST"
        Me.curRechenweg3_BB_ST.NullByDisabled = True
        Me.curRechenweg3_BB_ST.NumericFormat = "n2"
        Me.curRechenweg3_BB_ST.Precision = 2
        Me.curRechenweg3_BB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_BB_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_BB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_BB_ST.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_BB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_BB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_BB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_BB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_BB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_BB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_BB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_BB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_BB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_BB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_BB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_BB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_BB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_BB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_BB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_BB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_BB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_BB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_BB_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_BB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_BB_ST.Properties.AutoHeight = False
        Me.curRechenweg3_BB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg3_BB_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_BB_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_BB_ST.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_BB_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_BB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_BB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_BB_ST.Properties.ReadOnly = True
        Me.curRechenweg3_BB_ST.Round1000 = False
        Me.curRechenweg3_BB_ST.ShowErrorMsg = True
        Me.curRechenweg3_BB_ST.ShowZeroValue = False
        Me.curRechenweg3_BB_ST.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_BB_ST.TabIndex = 31
        Me.curRechenweg3_BB_ST.TabStop = False
        '
        'curRechenweg3_VS_ST
        '
        Me.curRechenweg3_VS_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_VS_ST.EditValue = ""
        Me.curRechenweg3_VS_ST.Fehlermeldung = Nothing
        Me.curRechenweg3_VS_ST.HideValueByDisabling = False
        Me.curRechenweg3_VS_ST.IsError = False
        Me.curRechenweg3_VS_ST.IsPflichtfeld = False
        Me.curRechenweg3_VS_ST.IsReadOnly = True
        Me.curRechenweg3_VS_ST.KillValueByDisabling = True
        Me.curRechenweg3_VS_ST.Location = New System.Drawing.Point(620, 212)
        Me.curRechenweg3_VS_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg3_VS_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_VS_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_VS_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_VS_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_VS_ST.Name = "curRechenweg3_VS_ST"
        Me.curRechenweg3_VS_ST.NullByDisabled = True
        Me.curRechenweg3_VS_ST.NumericFormat = "n2"
        Me.curRechenweg3_VS_ST.Precision = 2
        Me.curRechenweg3_VS_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_VS_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_VS_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_VS_ST.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_VS_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_VS_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_VS_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_VS_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_VS_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_VS_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_VS_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_VS_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_VS_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_VS_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_VS_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_VS_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_VS_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_VS_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_VS_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_VS_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_VS_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_VS_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_VS_ST.Properties.AutoHeight = False
        Me.curRechenweg3_VS_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg3_VS_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_VS_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_VS_ST.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_VS_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_VS_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_VS_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_VS_ST.Properties.ReadOnly = True
        Me.curRechenweg3_VS_ST.Round1000 = False
        Me.curRechenweg3_VS_ST.ShowErrorMsg = True
        Me.curRechenweg3_VS_ST.ShowZeroValue = False
        Me.curRechenweg3_VS_ST.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_VS_ST.TabIndex = 26
        Me.curRechenweg3_VS_ST.TabStop = False
        '
        'curRechenweg3_NB_ST
        '
        Me.curRechenweg3_NB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_ST.EditValue = ""
        Me.curRechenweg3_NB_ST.Fehlermeldung = Nothing
        Me.curRechenweg3_NB_ST.HideValueByDisabling = False
        Me.curRechenweg3_NB_ST.IsError = False
        Me.curRechenweg3_NB_ST.IsPflichtfeld = False
        Me.curRechenweg3_NB_ST.IsReadOnly = True
        Me.curRechenweg3_NB_ST.KillValueByDisabling = True
        Me.curRechenweg3_NB_ST.Location = New System.Drawing.Point(620, 52)
        Me.curRechenweg3_NB_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg3_NB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_NB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_NB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_NB_ST.Name = "curRechenweg3_NB_ST"
        Me.curRechenweg3_NB_ST.NullByDisabled = True
        Me.curRechenweg3_NB_ST.NumericFormat = "n2"
        Me.curRechenweg3_NB_ST.Precision = 2
        Me.curRechenweg3_NB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_NB_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_NB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_NB_ST.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_NB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_NB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_NB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_NB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_NB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_NB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
    End Sub

End Class

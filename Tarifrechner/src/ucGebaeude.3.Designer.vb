Partial Class ucGebaeude
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()


        '
        'chkGefahr01
        '
        Me.chkGefahr01.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkGefahr01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkGefahr01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGefahr01.Properties.Appearance.Options.UseBackColor = True
        Me.chkGefahr01.Properties.Appearance.Options.UseFont = True
        Me.chkGefahr01.Properties.Appearance.Options.UseForeColor = True
        Me.chkGefahr01.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGefahr01.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGefahr01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkGefahr01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkGefahr01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkGefahr01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkGefahr01.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkGefahr01.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGefahr01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkGefahr01.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkGefahr01.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkGefahr01.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkGefahr01.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkGefahr01.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGefahr01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkGefahr01.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkGefahr01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkGefahr01.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkGefahr01.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkGefahr01.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGefahr01.Properties.AutoWidth = True
        Me.chkGefahr01.Properties.Caption = "Außenwände Holz und/oder Dach weich" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkGefahr01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGefahr01.Size = New System.Drawing.Size(273, 19)
        Me.chkGefahr01.TabIndex = 3
        '
        'GenNumericEdit14
        '
        Me.GenNumericEdit14.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit14.EditValue = ""
        Me.GenNumericEdit14.Fehlermeldung = Nothing
        Me.GenNumericEdit14.HideValueByDisabling = True
        Me.GenNumericEdit14.IsError = False
        Me.GenNumericEdit14.IsPflichtfeld = False
        Me.GenNumericEdit14.IsReadOnly = True
        Me.GenNumericEdit14.KillValueByDisabling = False
        Me.GenNumericEdit14.Location = New System.Drawing.Point(304, 159)
        Me.GenNumericEdit14.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.GenNumericEdit14.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit14.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit14.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit14.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis " & _
            "{1} ein!"
        Me.GenNumericEdit14.Name = "GenNumericEdit14"
        Me.GenNumericEdit14.NullByDisabled = True
        Me.GenNumericEdit14.NumericFormat = "n0"
        Me.GenNumericEdit14.Precision = 0
        Me.GenNumericEdit14.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit14.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit14.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit14.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit14.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
        Me.GenNumericEdit14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit14.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit14.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit14.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit14.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit14.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit14.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit14.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit14.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenNumericEdit14.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.BackColor = Tarifrechner.globalLayout.READONLY_COLOR
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit14.Properties.AutoHeight = False
        Me.GenNumericEdit14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit14.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit14.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit14.Properties.MaxLength = 2
        Me.GenNumericEdit14.Properties.ReadOnly = True
        Me.GenNumericEdit14.Round1000 = False
        Me.GenNumericEdit14.ShowErrorMsg = True
        Me.GenNumericEdit14.ShowZeroValue = False
        Me.GenNumericEdit14.Size = New System.Drawing.Size(65, 25)
        Me.GenNumericEdit14.TabIndex = 13
        Me.GenNumericEdit14.TabStop = False
        '
        'GenLabelEUR14
        '
        Me.GenLabelEUR14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR14.Location = New System.Drawing.Point(373, 163)
        Me.GenLabelEUR14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR14.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR14.Name = "GenLabelEUR14"
        Me.GenLabelEUR14.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR14.TabIndex = 14
        Me.GenLabelEUR14.Text = "%"
        '
        'GenNumericEdit13
        '
        Me.GenNumericEdit13.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit13.EditValue = ""
        Me.GenNumericEdit13.Fehlermeldung = Nothing
        Me.GenNumericEdit13.HideValueByDisabling = True
        Me.GenNumericEdit13.IsError = False
        Me.GenNumericEdit13.IsPflichtfeld = False
        Me.GenNumericEdit13.IsReadOnly = True
        Me.GenNumericEdit13.KillValueByDisabling = False
        Me.GenNumericEdit13.Location = New System.Drawing.Point(304, 127)
        Me.GenNumericEdit13.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.GenNumericEdit13.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit13.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit13.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit13.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis " & _
            "{1} ein!"
        Me.GenNumericEdit13.Name = "GenNumericEdit13"
        Me.GenNumericEdit13.NullByDisabled = True
        Me.GenNumericEdit13.NumericFormat = "n0"
        Me.GenNumericEdit13.Precision = 0
        Me.GenNumericEdit13.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit13.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit13.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit13.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit13.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
        Me.GenNumericEdit13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit13.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit13.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit13.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit13.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit13.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit13.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit13.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit13.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit13.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenNumericEdit13.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.BackColor = Tarifrechner.globalLayout.READONLY_COLOR
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit13.Properties.AutoHeight = False
        Me.GenNumericEdit13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit13.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit13.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit13.Properties.MaxLength = 2
        Me.GenNumericEdit13.Properties.ReadOnly = True
        Me.GenNumericEdit13.Round1000 = False
        Me.GenNumericEdit13.ShowErrorMsg = True
        Me.GenNumericEdit13.ShowZeroValue = False
        Me.GenNumericEdit13.Size = New System.Drawing.Size(65, 25)
        Me.GenNumericEdit13.TabIndex = 10
        Me.GenNumericEdit13.TabStop = False
        '
        'GenLabelEUR12
        '
        Me.GenLabelEUR12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR12.Location = New System.Drawing.Point(373, 131)
        Me.GenLabelEUR12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR12.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR12.Name = "GenLabelEUR12"
        Me.GenLabelEUR12.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR12.TabIndex = 11
        Me.GenLabelEUR12.Text = "%"
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel4.Location = New System.Drawing.Point(550, 35)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(65, 16)
        Me.GenLabel4.TabIndex = 2
        Me.GenLabel4.Text = "ST"
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel10.Location = New System.Drawing.Point(427, 35)
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(65, 16)
        Me.GenLabel10.TabIndex = 1
        Me.GenLabel10.Text = "LW"
        '
        'GenLabel14
        '
        Me.GenLabel14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel14.Location = New System.Drawing.Point(304, 35)
        Me.GenLabel14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel14.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.GenLabel14.Name = "GenLabel14"
        Me.GenLabel14.Size = New System.Drawing.Size(65, 16)
        Me.GenLabel14.TabIndex = 0
        Me.GenLabel14.Text = "FE"
        '
        'GenNumericEdit8
        '
        Me.GenNumericEdit8.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit8.EditValue = ""
        Me.GenNumericEdit8.Fehlermeldung = Nothing
        Me.GenNumericEdit8.HideValueByDisabling = True
        Me.GenNumericEdit8.IsError = False
        Me.GenNumericEdit8.IsPflichtfeld = False
        Me.GenNumericEdit8.IsReadOnly = True
        Me.GenNumericEdit8.KillValueByDisabling = False
        Me.GenNumericEdit8.Location = New System.Drawing.Point(550, 159)
        Me.GenNumericEdit8.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.GenNumericEdit8.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit8.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit8.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis " & _
            "{1} ein!"
        Me.GenNumericEdit8.Name = "GenNumericEdit8"
        Me.GenNumericEdit8.NullByDisabled = True
        Me.GenNumericEdit8.NumericFormat = "n0"
        Me.GenNumericEdit8.Precision = 0
        Me.GenNumericEdit8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit8.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit8.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.BackColor = Tarifrechner.globalLayout.READONLY_COLOR
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit8.Properties.AutoHeight = False
        Me.GenNumericEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit8.Properties.MaxLength = 2
        Me.GenNumericEdit8.Properties.ReadOnly = True
        Me.GenNumericEdit8.Round1000 = False
        Me.GenNumericEdit8.ShowErrorMsg = True
        Me.GenNumericEdit8.ShowZeroValue = False
        Me.GenNumericEdit8.Size = New System.Drawing.Size(65, 25)
        Me.GenNumericEdit8.TabIndex = 17
        Me.GenNumericEdit8.TabStop = False
        '
        'GenLabelEUR8
        '
        Me.GenLabelEUR8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR8.Location = New System.Drawing.Point(619, 163)
        Me.GenLabelEUR8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR8.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR8.Name = "GenLabelEUR8"
        Me.GenLabelEUR8.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR8.TabIndex = 18
        Me.GenLabelEUR8.Text = "%"
        '
        'GenNumericEdit10
        '
        Me.GenNumericEdit10.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit10.EditValue = ""
        Me.GenNumericEdit10.Fehlermeldung = Nothing
        Me.GenNumericEdit10.HideValueByDisabling = True
        Me.GenNumericEdit10.IsError = False
        Me.GenNumericEdit10.IsPflichtfeld = False
        Me.GenNumericEdit10.IsReadOnly = True
        Me.GenNumericEdit10.KillValueByDisabling = False
        Me.GenNumericEdit10.Location = New System.Drawing.Point(427, 159)
        Me.GenNumericEdit10.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.GenNumericEdit10.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit10.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit10.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis " & _
            "{1} ein!"
        Me.GenNumericEdit10.Name = "GenNumericEdit10"
        Me.GenNumericEdit10.NullByDisabled = True
        Me.GenNumericEdit10.NumericFormat = "n0"
        Me.GenNumericEdit10.Precision = 0
        Me.GenNumericEdit10.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit10.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit10.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit10.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit10.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
        Me.GenNumericEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit10.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit10.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit10.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit10.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit10.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit10.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenNumericEdit10.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.BackColor = Tarifrechner.globalLayout.READONLY_COLOR
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit10.Properties.AutoHeight = False
        Me.GenNumericEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit10.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit10.Properties.MaxLength = 2
        Me.GenNumericEdit10.Properties.ReadOnly = True
        Me.GenNumericEdit10.Round1000 = False
        Me.GenNumericEdit10.ShowErrorMsg = True
        Me.GenNumericEdit10.ShowZeroValue = False
        Me.GenNumericEdit10.Size = New System.Drawing.Size(65, 25)
        Me.GenNumericEdit10.TabIndex = 15
        Me.GenNumericEdit10.TabStop = False
        '
        'GenLabelEUR9
        '
        Me.GenLabelEUR9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR9.Location = New System.Drawing.Point(496, 163)
        Me.GenLabelEUR9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR9.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR9.Name = "GenLabelEUR9"
        Me.GenLabelEUR9.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR9.TabIndex = 16
        Me.GenLabelEUR9.Text = "%"
        '
        'GenNumericEdit11
        '
        Me.GenNumericEdit11.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit11.EditValue = ""
        Me.GenNumericEdit11.Fehlermeldung = Nothing
        Me.GenNumericEdit11.HideValueByDisabling = True
        Me.GenNumericEdit11.IsError = False
        Me.GenNumericEdit11.IsPflichtfeld = False
        Me.GenNumericEdit11.IsReadOnly = True
        Me.GenNumericEdit11.KillValueByDisabling = False
        Me.GenNumericEdit11.Location = New System.Drawing.Point(304, 95)
        Me.GenNumericEdit11.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.GenNumericEdit11.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit11.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit11.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit11.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis " & _
            "{1} ein!"
        Me.GenNumericEdit11.Name = "GenNumericEdit11"
        Me.GenNumericEdit11.NullByDisabled = True
        Me.GenNumericEdit11.NumericFormat = "n0"
        Me.GenNumericEdit11.Precision = 0
        Me.GenNumericEdit11.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit11.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit11.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit11.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit11.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
        Me.GenNumericEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit11.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit11.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit11.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit11.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit11.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit11.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit11.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenNumericEdit11.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.BackColor = Tarifrechner.globalLayout.READONLY_COLOR
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit11.Properties.AutoHeight = False
        Me.GenNumericEdit11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit11.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit11.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit11.Properties.MaxLength = 2
        Me.GenNumericEdit11.Properties.ReadOnly = True
        Me.GenNumericEdit11.Round1000 = False
        Me.GenNumericEdit11.ShowErrorMsg = True
        Me.GenNumericEdit11.ShowZeroValue = False
        Me.GenNumericEdit11.Size = New System.Drawing.Size(65, 25)
        Me.GenNumericEdit11.TabIndex = 7
        Me.GenNumericEdit11.TabStop = False
        '
        'GenNumericEdit15
        '
        Me.GenNumericEdit15.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit15.EditValue = ""
        Me.GenNumericEdit15.Fehlermeldung = Nothing
        Me.GenNumericEdit15.HideValueByDisabling = True
        Me.GenNumericEdit15.IsError = False
        Me.GenNumericEdit15.IsPflichtfeld = False
        Me.GenNumericEdit15.IsReadOnly = True
        Me.GenNumericEdit15.KillValueByDisabling = False
        Me.GenNumericEdit15.Location = New System.Drawing.Point(304, 63)
        Me.GenNumericEdit15.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.GenNumericEdit15.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit15.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit15.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit15.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis " & _
            "{1} ein!"
        Me.GenNumericEdit15.Name = "GenNumericEdit15"
        Me.GenNumericEdit15.NullByDisabled = True
        Me.GenNumericEdit15.NumericFormat = "n0"
        Me.GenNumericEdit15.Precision = 0
        Me.GenNumericEdit15.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit15.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit15.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit15.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit15.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
        Me.GenNumericEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit15.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit15.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top

    End Sub
End Class

Partial Class ucGebaeude
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucGebaeude))
        Me.chkLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chkLW.Properties.AutoWidth = True
        Me.chkLW.Properties.Caption = "LW"
        Me.chkLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkLW.Size = New System.Drawing.Size(43, 19)
        Me.chkLW.TabIndex = 2
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR1.Location = New System.Drawing.Point(373, 99)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(20, 16)
        Me.GenLabelEUR1.TabIndex = 13
        Me.GenLabelEUR1.Text = "‰"
        '
        'bsManuellFE
        '
        Me.bsManuellFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsManuellFE.EditValue = ""
        Me.bsManuellFE.Enabled = False
        Me.bsManuellFE.Fehlermeldung = Nothing
        Me.bsManuellFE.HideValueByDisabling = False
        Me.bsManuellFE.IsError = False
        Me.bsManuellFE.IsPflichtfeld = False
        Me.bsManuellFE.IsReadOnly = False
        Me.bsManuellFE.KillValueByDisabling = True
        Me.bsManuellFE.Location = New System.Drawing.Point(304, 95)
        Me.bsManuellFE.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.bsManuellFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsManuellFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsManuellFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsManuellFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsManuellFE.Name = "bsManuellFE"
        Me.bsManuellFE.NullByDisabled = True
        Me.bsManuellFE.NumericFormat = "n3"
        Me.bsManuellFE.Precision = 3
        Me.bsManuellFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsManuellFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsManuellFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsManuellFE.Properties.Appearance.Options.UseFont = True
        Me.bsManuellFE.Properties.Appearance.Options.UseForeColor = True
        Me.bsManuellFE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsManuellFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsManuellFE.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsManuellFE.Properties.AppearanceDisabled.BackColor = globalLayout.DISABLED_COLOR
        Me.bsManuellFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsManuellFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsManuellFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsManuellFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsManuellFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsManuellFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsManuellFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsManuellFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsManuellFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsManuellFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsManuellFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsManuellFE.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.bsManuellFE.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsManuellFE.Properties.AppearanceReadOnly.BackColor = globalLayout.READONLY_COLOR
        Me.bsManuellFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsManuellFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsManuellFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsManuellFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsManuellFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsManuellFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsManuellFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsManuellFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsManuellFE.Properties.AutoHeight = False
        Me.bsManuellFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.DisabledTransparent
        Me.bsManuellFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.bsManuellFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsManuellFE.Properties.MaxLength = 12
        Me.bsManuellFE.Round1000 = False
        Me.bsManuellFE.ShowErrorMsg = True
        Me.bsManuellFE.ShowZeroValue = False
        Me.bsManuellFE.Size = New System.Drawing.Size(65, 25)
        Me.bsManuellFE.TabIndex = 12
        '
        'perAbweichungFE
        '
        Me.perAbweichungFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perAbweichungFE.EditValue = ""
        Me.perAbweichungFE.Fehlermeldung = Nothing
        Me.perAbweichungFE.HideValueByDisabling = True
        Me.perAbweichungFE.IsError = False
        Me.perAbweichungFE.IsPflichtfeld = False
        Me.perAbweichungFE.IsReadOnly = True
        Me.perAbweichungFE.KillValueByDisabling = False
        Me.perAbweichungFE.Location = New System.Drawing.Point(304, 127)
        Me.perAbweichungFE.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perAbweichungFE.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perAbweichungFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perAbweichungFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perAbweichungFE.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis {" & _
            "1} ein!"
        Me.perAbweichungFE.Name = "perAbweichungFE"
        Me.perAbweichungFE.NullByDisabled = True
        Me.perAbweichungFE.NumericFormat = "n0"
        Me.perAbweichungFE.Precision = 0
        Me.perAbweichungFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perAbweichungFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perAbweichungFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perAbweichungFE.Properties.Appearance.Options.UseFont = True
        Me.perAbweichungFE.Properties.Appearance.Options.UseForeColor = True
        Me.perAbweichungFE.Properties.Appearance.Options.UseTextOptions = True
        Me.perAbweichungFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perAbweichungFE.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perAbweichungFE.Properties.AppearanceDisabled.BackColor = globalLayout.DISABLED_COLOR
        Me.perAbweichungFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perAbweichungFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perAbweichungFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perAbweichungFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perAbweichungFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perAbweichungFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perAbweichungFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perAbweichungFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perAbweichungFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perAbweichungFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.perAbweichungFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perAbweichungFE.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perAbweichungFE.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perAbweichungFE.Properties.AppearanceReadOnly.BackColor = globalLayout.READONLY_COLOR
        Me.perAbweichungFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perAbweichungFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perAbweichungFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perAbweichungFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perAbweichungFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perAbweichungFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perAbweichungFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perAbweichungFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perAbweichungFE.Properties.AutoHeight = False
        Me.perAbweichungFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perAbweichungFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.perAbweichungFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perAbweichungFE.Properties.MaxLength = 2
        Me.perAbweichungFE.Properties.ReadOnly = True
        Me.perAbweichungFE.Round1000 = False
        Me.perAbweichungFE.ShowErrorMsg = True
        Me.perAbweichungFE.ShowZeroValue = False
        Me.perAbweichungFE.Size = New System.Drawing.Size(65, 25)
        Me.perAbweichungFE.TabIndex = 19
        Me.perAbweichungFE.TabStop = False
        '
        'sufBSWagnisAlternativ
        '
        Me.sufBSWagnisAlternativ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufBSWagnisAlternativ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufBSWagnisAlternativ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.sufBSWagnisAlternativ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufBSWagnisAlternativ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufBSWagnisAlternativ.Location = New System.Drawing.Point(373, 67)
        Me.sufBSWagnisAlternativ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.sufBSWagnisAlternativ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufBSWagnisAlternativ.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufBSWagnisAlternativ.Name = "sufBSWagnisAlternativ"
        Me.sufBSWagnisAlternativ.Size = New System.Drawing.Size(20, 16)
        Me.sufBSWagnisAlternativ.TabIndex = 6
        Me.sufBSWagnisAlternativ.Text = "‰"
        '
        'bsFE
        '
        Me.bsFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsFE.EditValue = ""
        Me.bsFE.Fehlermeldung = Nothing
        Me.bsFE.HideValueByDisabling = False
        Me.bsFE.IsError = False
        Me.bsFE.IsPflichtfeld = False
        Me.bsFE.IsReadOnly = True
        Me.bsFE.KillValueByDisabling = True
        Me.bsFE.Location = New System.Drawing.Point(304, 63)
        Me.bsFE.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.bsFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsFE.Name = "bsFE"
        Me.bsFE.NullByDisabled = True
        Me.bsFE.NumericFormat = "n3"
        Me.bsFE.Precision = 3
        Me.bsFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsFE.Properties.Appearance.Options.UseFont = True
        Me.bsFE.Properties.Appearance.Options.UseForeColor = True
        Me.bsFE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsFE.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsFE.Properties.AppearanceDisabled.BackColor = globalLayout.DISABLED_COLOR
        Me.bsFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsFE.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.bsFE.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsFE.Properties.AppearanceReadOnly.BackColor = globalLayout.READONLY_COLOR
        Me.bsFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsFE.Properties.AutoHeight = False
        Me.bsFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.bsFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsFE.Properties.MaxLength = 12
        Me.bsFE.Properties.ReadOnly = True
        Me.bsFE.Round1000 = False
        Me.bsFE.ShowErrorMsg = True
        Me.bsFE.ShowZeroValue = False
        Me.bsFE.Size = New System.Drawing.Size(65, 25)
        Me.bsFE.TabIndex = 5
        Me.bsFE.TabStop = False
        '
        'suffixSondernachlass
        '
        Me.suffixSondernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixSondernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixSondernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.suffixSondernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixSondernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.suffixSondernachlass.Location = New System.Drawing.Point(373, 131)
        Me.suffixSondernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.suffixSondernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixSondernachlass.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixSondernachlass.Name = "suffixSondernachlass"
        Me.suffixSondernachlass.Size = New System.Drawing.Size(13, 14)
        Me.suffixSondernachlass.TabIndex = 20
        Me.suffixSondernachlass.Text = "%"
        '
        'chkFE
        '
        Me.chkFE.Fehlermeldung = Nothing
        Me.chkFE.IsError = False
        Me.chkFE.IsPflichtfeld = False
        Me.chkFE.KillCheckByDisabling = True
        Me.chkFE.Location = New System.Drawing.Point(302, 33)
        Me.chkFE.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkFE.Name = "chkFE"
        Me.chkFE.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkFE.Properties.Appearance.Options.UseBackColor = True
        Me.chkFE.Properties.Appearance.Options.UseFont = True
        Me.chkFE.Properties.Appearance.Options.UseForeColor = True
        Me.chkFE.Properties.Appearance.Options.UseTextOptions = True
        Me.chkFE.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chkFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chkFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkFE.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkFE.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chkFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chkFE.Properties.AutoWidth = True
        Me.chkFE.Properties.Caption = "FE"
        Me.chkFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkFE.Size = New System.Drawing.Size(38, 19)
        Me.chkFE.TabIndex = 1
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel3.Location = New System.Drawing.Point(17, 131)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(274, 16)
        Me.GenLabel3.TabIndex = 18
        Me.GenLabel3.Text = "Abweichung gesamt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel5.Location = New System.Drawing.Point(17, 99)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(250, 16)
        Me.GenLabel5.TabIndex = 11
        Me.GenLabel5.Text = "Abweichender Grundbeitragssatz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel6.Location = New System.Drawing.Point(17, 67)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(274, 16)
        Me.GenLabel6.TabIndex = 4
        Me.GenLabel6.Text = "Beitragssatz"
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel7.Location = New System.Drawing.Point(17, 35)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(222, 16)
        Me.GenLabel7.TabIndex = 0
        Me.GenLabel7.Text = "Sparte"
        Me.GenLabel7.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(871, 18)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'grpGeb01VSU
        '
        Me.grpGeb01VSU.AktivesPanel = True
        Me.grpGeb01VSU.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpGeb01VSU.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpGeb01VSU.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGeb01VSU.Appearance.Options.UseBackColor = True
        Me.grpGeb01VSU.Appearance.Options.UseBorderColor = True
        Me.grpGeb01VSU.Appearance.Options.UseFont = True
        Me.grpGeb01VSU.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGeb01VSU.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpGeb01VSU.AppearanceCaption.Options.UseFont = True
        Me.grpGeb01VSU.AppearanceCaption.Options.UseForeColor = True
        Me.grpGeb01VSU.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.grpGeb01VSU.Controls.Add(Me.dtmFertigstellung)
        Me.grpGeb01VSU.Controls.Add(Me.lblHandelsregistereintrag)
        Me.grpGeb01VSU.Controls.Add(Me.suffixGeburtsdatum)
        Me.grpGeb01VSU.Controls.Add(Me.optAnschlussdeckung)
        Me.grpGeb01VSU.Controls.Add(Me.GenLabel2)
        Me.grpGeb01VSU.Controls.Add(Me.optRohbau)
        Me.grpGeb01VSU.Controls.Add(Me.lblVorversicherung)
        Me.grpGeb01VSU.Controls.Add(Me.cmbVSU)
        Me.grpGeb01VSU.Controls.Add(Me.suffixUHVWasserBeitrag02)
        Me.grpGeb01VSU.Controls.Add(Me.curVSU)
        Me.grpGeb01VSU.Controls.Add(Me.lblUHVWasserBeitrag02)
        Me.grpGeb01VSU.Controls.Add(Me.infoUSV04Umweltschadensversicherung)
        Me.grpGeb01VSU.Controls.Add(Me.GenLabel1)
        Me.grpGeb01VSU.FireScrollEventOnMouseWheel = True
        Me.grpGeb01VSU.Label = "Versicherungssumme"
        Me.grpGeb01VSU.Location = New System.Drawing.Point(0, 0)
        Me.grpGeb01VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.grpGeb01VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGeb01VSU.Margin = New System.Windows.Forms.Padding(5)
        Me.grpGeb01VSU.Name = "grpGeb01VSU"
        Me.grpGeb01VSU.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGeb01VSU.Size = New System.Drawing.Size(892, 164)
        Me.grpGeb01VSU.TabIndex = 0
        '
        'dtmFertigstellung
        '
        Me.dtmFertigstellung.EditValue = Nothing
        Me.dtmFertigstellung.Enabled = False
        Me.dtmFertigstellung.Location = New System.Drawing.Point(304, 124)
        Me.dtmFertigstellung.Name = "dtmFertigstellung"
        Me.dtmFertigstellung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.Appearance.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceDisabled.BackColor = globalLayout.DISABLED_COLOR
        Me.dtmFertigstellung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dtmFertigstellung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceDropDown.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.dtmFertigstellung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.dtmFertigstellung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceWeekNumber.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceWeekNumber.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AutoHeight = False
        Me.dtmFertigstellung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.DisabledTransparent
        Me.dtmFertigstellung.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtmFertigstellung.Properties.LookAndFeel.SkinName = "Rentador"
        Me.dtmFertigstellung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dtmFertigstellung.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtmFertigstellung.Size = New System.Drawing.Size(100, 25)
        Me.dtmFertigstellung.TabIndex = 11
        '
        'lblHandelsregistereintrag
        '
        Me.lblHandelsregistereintrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblHandelsregistereintrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblHandelsregistereintrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblHandelsregistereintrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblHandelsregistereintrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHandelsregistereintrag.Location = New System.Drawing.Point(17, 129)
        Me.lblHandelsregistereintrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.lblHandelsregistereintrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHandelsregistereintrag.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblHandelsregistereintrag.Name = "lblHandelsregistereintrag"
        Me.lblHandelsregistereintrag.Size = New System.Drawing.Size(274, 16)
        Me.lblHandelsregistereintrag.TabIndex = 10
        Me.lblHandelsregistereintrag.Text = "voraussichtliches Fertigstellungsdatum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'suffixGeburtsdatum
        '
        Me.suffixGeburtsdatum.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixGeburtsdatum.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixGeburtsdatum.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.suffixGeburtsdatum.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixGeburtsdatum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.suffixGeburtsdatum.Location = New System.Drawing.Point(411, 128)
        Me.suffixGeburtsdatum.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.suffixGeburtsdatum.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixGeburtsdatum.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.suffixGeburtsdatum.Name = "suffixGeburtsdatum"
        Me.suffixGeburtsdatum.Size = New System.Drawing.Size(72, 16)
        Me.suffixGeburtsdatum.TabIndex = 0
        Me.suffixGeburtsdatum.Text = "(TT.MM.JJJJ)"
        '
        'optAnschlussdeckung
        '
        Me.optAnschlussdeckung.Enabled = False
        Me.optAnschlussdeckung.Location = New System.Drawing.Point(304, 93)
        Me.optAnschlussdeckung.Name = "optAnschlussdeckung"
        Me.optAnschlussdeckung.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optAnschlussdeckung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optAnschlussdeckung.Properties.Appearance.Options.UseBackColor = True
        Me.optAnschlussdeckung.Properties.Appearance.Options.UseFont = True
        Me.optAnschlussdeckung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optAnschlussdeckung.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optAnschlussdeckung.Size = New System.Drawing.Size(100, 25)
        Me.optAnschlussdeckung.TabIndex = 9
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel2.Location = New System.Drawing.Point(41, 98)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(250, 16)
        Me.GenLabel2.TabIndex = 8
        Me.GenLabel2.Text = "mit Anschlussdeckung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'optRohbau
        '
        Me.optRohbau.Location = New System.Drawing.Point(304, 62)
        Me.optRohbau.Name = "optRohbau"
        Me.optRohbau.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optRohbau.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optRohbau.Properties.Appearance.Options.UseBackColor = True
        Me.optRohbau.Properties.Appearance.Options.UseFont = True
        Me.optRohbau.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optRohbau.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optRohbau.Size = New System.Drawing.Size(100, 25)
        Me.optRohbau.TabIndex = 7
        '
        'lblVorversicherung
        '
        Me.lblVorversicherung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVorversicherung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVorversicherung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblVorversicherung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVorversicherung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVorversicherung.Location = New System.Drawing.Point(17, 67)
        Me.lblVorversicherung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Default
        Me.lblVorversicherung.LookAndFeel.UseDefaultLookAndFeel = False
    End Sub

End Class

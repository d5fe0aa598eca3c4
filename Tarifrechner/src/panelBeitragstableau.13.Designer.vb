Partial Class panelBeitragstableau
    Inherits System.Windows.Forms.UserControl

    'Hinweis: für die Prozedur ist der Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.curBB_HP_EGN.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBB_HP_EGN.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_HP_EGN.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_HP_EGN.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBB_HP_EGN.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBB_HP_EGN.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBB_HP_EGN.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBB_HP_EGN.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBB_HP_EGN.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_HP_EGN.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_HP_EGN.Properties.AutoHeight = False
        Me.curBB_HP_EGN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBB_HP_EGN.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBB_HP_EGN.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBB_HP_EGN.Properties.ReadOnly = True
        Me.curBB_HP_EGN.Round1000 = False
        Me.curBB_HP_EGN.ShowErrorMsg = True
        Me.curBB_HP_EGN.ShowZeroValue = False
        Me.curBB_HP_EGN.Size = New System.Drawing.Size(80, 25)
        Me.curBB_HP_EGN.TabIndex = 91
        Me.curBB_HP_EGN.TabStop = False
        Me.curBB_HP_ZS4.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_HP_ZS4.EditValue = ""
        Me.curBB_HP_ZS4.Fehlermeldung = Nothing
        Me.curBB_HP_ZS4.HideValueByDisabling = False
        Me.curBB_HP_ZS4.IsError = False
        Me.curBB_HP_ZS4.IsPflichtfeld = False
        Me.curBB_HP_ZS4.IsReadOnly = True
        Me.curBB_HP_ZS4.KillValueByDisabling = True
        Me.curBB_HP_ZS4.Location = New System.Drawing.Point(738, 298)
        Me.curBB_HP_ZS4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curBB_HP_ZS4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBB_HP_ZS4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_HP_ZS4.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBB_HP_ZS4.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBB_HP_ZS4.Name = "curBB_HP_ZS4"
        Me.curBB_HP_ZS4.NullByDisabled = True
        Me.curBB_HP_ZS4.NumericFormat = "n2"
        Me.curBB_HP_ZS4.Precision = 2
        Me.curBB_HP_ZS4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBB_HP_ZS4.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBB_HP_ZS4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_HP_ZS4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBB_HP_ZS4.Properties.Appearance.Options.UseBackColor = True
        Me.curBB_HP_ZS4.Properties.Appearance.Options.UseFont = True
        Me.curBB_HP_ZS4.Properties.Appearance.Options.UseForeColor = True
        Me.curBB_HP_ZS4.Properties.Appearance.Options.UseTextOptions = True
        Me.curBB_HP_ZS4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_HP_ZS4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_HP_ZS4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_HP_ZS4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBB_HP_ZS4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBB_HP_ZS4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBB_HP_ZS4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBB_HP_ZS4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBB_HP_ZS4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_HP_ZS4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_HP_ZS4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBB_HP_ZS4.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBB_HP_ZS4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBB_HP_ZS4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_HP_ZS4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_HP_ZS4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBB_HP_ZS4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBB_HP_ZS4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBB_HP_ZS4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBB_HP_ZS4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBB_HP_ZS4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_HP_ZS4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_HP_ZS4.Properties.AutoHeight = False
        Me.curBB_HP_ZS4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBB_HP_ZS4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBB_HP_ZS4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBB_HP_ZS4.Properties.ReadOnly = True
        Me.curBB_HP_ZS4.Round1000 = False
        Me.curBB_HP_ZS4.ShowErrorMsg = True
        Me.curBB_HP_ZS4.ShowZeroValue = False
        Me.curBB_HP_ZS4.Size = New System.Drawing.Size(80, 25)
        Me.curBB_HP_ZS4.TabIndex = 92
        Me.curBB_HP_ZS4.TabStop = False
        Me.curBB_GS_BN.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_GS_BN.EditValue = ""
        Me.curBB_GS_BN.Fehlermeldung = Nothing
        Me.curBB_GS_BN.HideValueByDisabling = False
        Me.curBB_GS_BN.IsError = False
        Me.curBB_GS_BN.IsPflichtfeld = False
        Me.curBB_GS_BN.IsReadOnly = True
        Me.curBB_GS_BN.KillValueByDisabling = True
        Me.curBB_GS_BN.Location = New System.Drawing.Point(844, 202)
        Me.curBB_GS_BN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curBB_GS_BN.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBB_GS_BN.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_GS_BN.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBB_GS_BN.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBB_GS_BN.Name = "curBB_GS_BN"
        Me.curBB_GS_BN.NullByDisabled = True
        Me.curBB_GS_BN.NumericFormat = "n2"
        Me.curBB_GS_BN.Precision = 2
        Me.curBB_GS_BN.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBB_GS_BN.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBB_GS_BN.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_BN.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_BN.Properties.Appearance.Options.UseBackColor = True
        Me.curBB_GS_BN.Properties.Appearance.Options.UseFont = True
        Me.curBB_GS_BN.Properties.Appearance.Options.UseForeColor = True
        Me.curBB_GS_BN.Properties.Appearance.Options.UseTextOptions = True
        Me.curBB_GS_BN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_GS_BN.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_GS_BN.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_BN.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_BN.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBB_GS_BN.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBB_GS_BN.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBB_GS_BN.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBB_GS_BN.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_GS_BN.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_BN.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_BN.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBB_GS_BN.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBB_GS_BN.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_GS_BN.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_BN.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_BN.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBB_GS_BN.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBB_GS_BN.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBB_GS_BN.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBB_GS_BN.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_GS_BN.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_GS_BN.Properties.AutoHeight = False
        Me.curBB_GS_BN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBB_GS_BN.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBB_GS_BN.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBB_GS_BN.Properties.ReadOnly = True
        Me.curBB_GS_BN.Round1000 = False
        Me.curBB_GS_BN.ShowErrorMsg = True
        Me.curBB_GS_BN.ShowZeroValue = False
        Me.curBB_GS_BN.Size = New System.Drawing.Size(80, 25)
        Me.curBB_GS_BN.TabIndex = 93
        Me.curBB_GS_BN.TabStop = False
        Me.curBB_GS_ZS3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_GS_ZS3.EditValue = ""
        Me.curBB_GS_ZS3.Fehlermeldung = Nothing
        Me.curBB_GS_ZS3.HideValueByDisabling = False
        Me.curBB_GS_ZS3.IsError = False
        Me.curBB_GS_ZS3.IsPflichtfeld = False
        Me.curBB_GS_ZS3.IsReadOnly = True
        Me.curBB_GS_ZS3.KillValueByDisabling = True
        Me.curBB_GS_ZS3.Location = New System.Drawing.Point(844, 234)
        Me.curBB_GS_ZS3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curBB_GS_ZS3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBB_GS_ZS3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_GS_ZS3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBB_GS_ZS3.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBB_GS_ZS3.Name = "curBB_GS_ZS3"
        Me.curBB_GS_ZS3.NullByDisabled = True
        Me.curBB_GS_ZS3.NumericFormat = "n2"
        Me.curBB_GS_ZS3.Precision = 2
        Me.curBB_GS_ZS3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBB_GS_ZS3.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBB_GS_ZS3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_ZS3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_ZS3.Properties.Appearance.Options.UseBackColor = True
        Me.curBB_GS_ZS3.Properties.Appearance.Options.UseFont = True
        Me.curBB_GS_ZS3.Properties.Appearance.Options.UseForeColor = True
        Me.curBB_GS_ZS3.Properties.Appearance.Options.UseTextOptions = True
        Me.curBB_GS_ZS3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_GS_ZS3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_GS_ZS3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_ZS3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_ZS3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBB_GS_ZS3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBB_GS_ZS3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBB_GS_ZS3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBB_GS_ZS3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_GS_ZS3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_ZS3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_ZS3.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBB_GS_ZS3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBB_GS_ZS3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_GS_ZS3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_ZS3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_ZS3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBB_GS_ZS3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBB_GS_ZS3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBB_GS_ZS3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBB_GS_ZS3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_GS_ZS3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_GS_ZS3.Properties.AutoHeight = False
        Me.curBB_GS_ZS3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBB_GS_ZS3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBB_GS_ZS3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBB_GS_ZS3.Properties.ReadOnly = True
        Me.curBB_GS_ZS3.Round1000 = False
        Me.curBB_GS_ZS3.ShowErrorMsg = True
        Me.curBB_GS_ZS3.ShowZeroValue = False
        Me.curBB_GS_ZS3.Size = New System.Drawing.Size(80, 25)
        Me.curBB_GS_ZS3.TabIndex = 94
        Me.curBB_GS_ZS3.TabStop = False
        Me.curBB_GS_EGN.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_GS_EGN.EditValue = ""
        Me.curBB_GS_EGN.Fehlermeldung = Nothing
        Me.curBB_GS_EGN.HideValueByDisabling = False
        Me.curBB_GS_EGN.IsError = False
        Me.curBB_GS_EGN.IsPflichtfeld = False
        Me.curBB_GS_EGN.IsReadOnly = True
        Me.curBB_GS_EGN.KillValueByDisabling = True
        Me.curBB_GS_EGN.Location = New System.Drawing.Point(844, 266)
        Me.curBB_GS_EGN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curBB_GS_EGN.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBB_GS_EGN.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_GS_EGN.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBB_GS_EGN.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBB_GS_EGN.Name = "curBB_GS_EGN"
        Me.curBB_GS_EGN.NullByDisabled = True
        Me.curBB_GS_EGN.NumericFormat = "n2"
        Me.curBB_GS_EGN.Precision = 2
        Me.curBB_GS_EGN.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBB_GS_EGN.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBB_GS_EGN.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_EGN.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_EGN.Properties.Appearance.Options.UseBackColor = True
        Me.curBB_GS_EGN.Properties.Appearance.Options.UseFont = True
        Me.curBB_GS_EGN.Properties.Appearance.Options.UseForeColor = True
        Me.curBB_GS_EGN.Properties.Appearance.Options.UseTextOptions = True
        Me.curBB_GS_EGN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_GS_EGN.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_GS_EGN.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_EGN.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_EGN.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBB_GS_EGN.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBB_GS_EGN.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBB_GS_EGN.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBB_GS_EGN.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_GS_EGN.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_EGN.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_EGN.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBB_GS_EGN.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBB_GS_EGN.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_GS_EGN.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_EGN.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_EGN.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBB_GS_EGN.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBB_GS_EGN.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBB_GS_EGN.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBB_GS_EGN.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_GS_EGN.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_GS_EGN.Properties.AutoHeight = False
        Me.curBB_GS_EGN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBB_GS_EGN.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBB_GS_EGN.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBB_GS_EGN.Properties.ReadOnly = True
        Me.curBB_GS_EGN.Round1000 = False
        Me.curBB_GS_EGN.ShowErrorMsg = True
        Me.curBB_GS_EGN.ShowZeroValue = False
        Me.curBB_GS_EGN.Size = New System.Drawing.Size(80, 25)
        Me.curBB_GS_EGN.TabIndex = 95
        Me.curBB_GS_EGN.TabStop = False
        Me.curBB_GS_ZS4.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_GS_ZS4.EditValue = ""
        Me.curBB_GS_ZS4.Fehlermeldung = Nothing
        Me.curBB_GS_ZS4.HideValueByDisabling = False
        Me.curBB_GS_ZS4.IsError = False
        Me.curBB_GS_ZS4.IsPflichtfeld = False
        Me.curBB_GS_ZS4.IsReadOnly = True
        Me.curBB_GS_ZS4.KillValueByDisabling = True
        Me.curBB_GS_ZS4.Location = New System.Drawing.Point(844, 298)
        Me.curBB_GS_ZS4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curBB_GS_ZS4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBB_GS_ZS4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_GS_ZS4.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBB_GS_ZS4.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBB_GS_ZS4.Name = "curBB_GS_ZS4"
        Me.curBB_GS_ZS4.NullByDisabled = True
        Me.curBB_GS_ZS4.NumericFormat = "n2"
        Me.curBB_GS_ZS4.Precision = 2
        Me.curBB_GS_ZS4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBB_GS_ZS4.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBB_GS_ZS4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_ZS4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_ZS4.Properties.Appearance.Options.UseBackColor = True
        Me.curBB_GS_ZS4.Properties.Appearance.Options.UseFont = True
        Me.curBB_GS_ZS4.Properties.Appearance.Options.UseForeColor = True
        Me.curBB_GS_ZS4.Properties.Appearance.Options.UseTextOptions = True
        Me.curBB_GS_ZS4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_GS_ZS4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_GS_ZS4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_ZS4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_ZS4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBB_GS_ZS4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBB_GS_ZS4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBB_GS_ZS4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBB_GS_ZS4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_GS_ZS4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_ZS4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_ZS4.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBB_GS_ZS4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBB_GS_ZS4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_GS_ZS4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_GS_ZS4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBB_GS_ZS4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBB_GS_ZS4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBB_GS_ZS4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBB_GS_ZS4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBB_GS_ZS4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_GS_ZS4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_GS_ZS4.Properties.AutoHeight = False
        Me.curBB_GS_ZS4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBB_GS_ZS4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBB_GS_ZS4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBB_GS_ZS4.Properties.ReadOnly = True
        Me.curBB_GS_ZS4.Round1000 = False
        Me.curBB_GS_ZS4.ShowErrorMsg = True
        Me.curBB_GS_ZS4.ShowZeroValue = False
        Me.curBB_GS_ZS4.Size = New System.Drawing.Size(80, 25)
        Me.curBB_GS_ZS4.TabIndex = 96
        Me.curBB_GS_ZS4.TabStop = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpBeitragsberechnung)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelBeitragstableau"
        Me.Size = New System.Drawing.Size(944, 518)
        CType(Me.grpBeitragsberechnung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBeitragsberechnung.ResumeLayout(False)
        Me.grpBeitragsberechnung.PerformLayout()
        CType(Me.curBB_F_RZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_RZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_RZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_TR_RZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_EL_RZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_RZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_RZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_NB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_DN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_ZS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_ZW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_VS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_NB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_DN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_ZS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_NB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_DN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_ZS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_TR_NB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_TR_DN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_TR_ZS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_EL_NB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_EL_DN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_EL_ZS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_NB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_DN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_ZS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_NB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_DN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_ZS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_ZW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_ZW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_TR_ZW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_EL_ZW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_ZW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_ZW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_VS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_VS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_TR_VS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_EL_VS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_VS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_VS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_GB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_TR_GB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_EL_GB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_GB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_GB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_GB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_GB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_SN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_ZS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_SN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_ZS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_SN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_ZS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_TR_SN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_TR_ZS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_EL_SN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_EL_ZS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_SN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_ZS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_SN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_ZS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_BN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_ZS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_EGN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_F_ZS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_BN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_ZS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_EGN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GG_ZS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_BN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_ZS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_EGN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GL_ZS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_BN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_ZS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_EGN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_HP_ZS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_BN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_ZS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_EGN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_GS_ZS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class panelSparteHaftpflicht
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtWagnisHundeHV
        '
        Me.txtWagnisHundeHV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtWagnisHundeHV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtWagnisHundeHV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtWagnisHundeHV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtWagnisHundeHV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnisHundeHV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtWagnisHundeHV.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtWagnisHundeHV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtWagnisHundeHV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtWagnisHundeHV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnisHundeHV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtWagnisHundeHV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtWagnisHundeHV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtWagnisHundeHV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtWagnisHundeHV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtWagnisHundeHV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtWagnisHundeHV.Properties.AutoHeight = False
        Me.txtWagnisHundeHV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtWagnisHundeHV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtWagnisHundeHV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWagnisHundeHV.Properties.ReadOnly = True
        Me.txtWagnisHundeHV.Size = New System.Drawing.Size(64, 25)
        Me.txtWagnisHundeHV.TabIndex = 15
        Me.txtWagnisHundeHV.TabStop = False
        '
        'intMengeHundeHV
        '
        Me.intMengeHundeHV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intMengeHundeHV.EditValue = ""
        Me.intMengeHundeHV.Enabled = False
        Me.intMengeHundeHV.Fehlermeldung = Nothing
        Me.intMengeHundeHV.HideValueByDisabling = True
        Me.intMengeHundeHV.IsError = False
        Me.intMengeHundeHV.IsPflichtfeld = False
        Me.intMengeHundeHV.IsReadOnly = False
        Me.intMengeHundeHV.KillValueByDisabling = False
        Me.intMengeHundeHV.Location = New System.Drawing.Point(424, 111)
        Me.intMengeHundeHV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intMengeHundeHV.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.intMengeHundeHV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intMengeHundeHV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intMengeHundeHV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intMengeHundeHV.Name = "intMengeHundeHV"
        Me.intMengeHundeHV.NullByDisabled = True
        Me.intMengeHundeHV.NumericFormat = "n0"
        Me.intMengeHundeHV.Precision = 0
        Me.intMengeHundeHV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intMengeHundeHV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengeHundeHV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intMengeHundeHV.Properties.Appearance.Options.UseFont = True
        Me.intMengeHundeHV.Properties.Appearance.Options.UseForeColor = True
        Me.intMengeHundeHV.Properties.Appearance.Options.UseTextOptions = True
        Me.intMengeHundeHV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intMengeHundeHV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intMengeHundeHV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengeHundeHV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intMengeHundeHV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intMengeHundeHV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intMengeHundeHV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intMengeHundeHV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intMengeHundeHV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intMengeHundeHV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengeHundeHV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intMengeHundeHV.Properties.AppearanceFocused.Options.UseFont = True
        Me.intMengeHundeHV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intMengeHundeHV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intMengeHundeHV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengeHundeHV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intMengeHundeHV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intMengeHundeHV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intMengeHundeHV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intMengeHundeHV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intMengeHundeHV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intMengeHundeHV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intMengeHundeHV.Properties.AutoHeight = False
        Me.intMengeHundeHV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.intMengeHundeHV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intMengeHundeHV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intMengeHundeHV.Round1000 = False
        Me.intMengeHundeHV.ShowErrorMsg = True
        Me.intMengeHundeHV.ShowZeroValue = False
        Me.intMengeHundeHV.Size = New System.Drawing.Size(60, 25)
        Me.intMengeHundeHV.TabIndex = 16
        Me.intMengeHundeHV.Tag = "Save"
        '
        'curBSHundeHV
        '
        Me.curBSHundeHV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBSHundeHV.EditValue = ""
        Me.curBSHundeHV.Fehlermeldung = Nothing
        Me.curBSHundeHV.HideValueByDisabling = False
        Me.curBSHundeHV.IsError = False
        Me.curBSHundeHV.IsPflichtfeld = False
        Me.curBSHundeHV.IsReadOnly = True
        Me.curBSHundeHV.KillValueByDisabling = True
        Me.curBSHundeHV.Location = New System.Drawing.Point(565, 110)
        Me.curBSHundeHV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBSHundeHV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBSHundeHV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBSHundeHV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBSHundeHV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBSHundeHV.Name = "curBSHundeHV"
        Me.curBSHundeHV.NullByDisabled = True
        Me.curBSHundeHV.NumericFormat = "n2"
        Me.curBSHundeHV.Precision = 2
        Me.curBSHundeHV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBSHundeHV.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBSHundeHV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBSHundeHV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBSHundeHV.Properties.Appearance.Options.UseBackColor = True
        Me.curBSHundeHV.Properties.Appearance.Options.UseFont = True
        Me.curBSHundeHV.Properties.Appearance.Options.UseForeColor = True
        Me.curBSHundeHV.Properties.Appearance.Options.UseTextOptions = True
        Me.curBSHundeHV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBSHundeHV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBSHundeHV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBSHundeHV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBSHundeHV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBSHundeHV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBSHundeHV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBSHundeHV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBSHundeHV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBSHundeHV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBSHundeHV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBSHundeHV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBSHundeHV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBSHundeHV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBSHundeHV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBSHundeHV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBSHundeHV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBSHundeHV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBSHundeHV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBSHundeHV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBSHundeHV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBSHundeHV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBSHundeHV.Properties.AutoHeight = False
        Me.curBSHundeHV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBSHundeHV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBSHundeHV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBSHundeHV.Properties.ReadOnly = True
        Me.curBSHundeHV.Round1000 = False
        Me.curBSHundeHV.ShowErrorMsg = True
        Me.curBSHundeHV.ShowZeroValue = False
        Me.curBSHundeHV.Size = New System.Drawing.Size(65, 25)
        Me.curBSHundeHV.TabIndex = 18
        Me.curBSHundeHV.TabStop = False
        '
        'chkPferdeHV
        '
        Me.chkPferdeHV.Fehlermeldung = Nothing
        Me.chkPferdeHV.IsError = False
        Me.chkPferdeHV.IsPflichtfeld = False
        Me.chkPferdeHV.KillCheckByDisabling = False
        Me.chkPferdeHV.Location = New System.Drawing.Point(7, 148)
        Me.chkPferdeHV.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkPferdeHV.Name = "chkPferdeHV"
        Me.chkPferdeHV.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkPferdeHV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPferdeHV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkPferdeHV.Properties.Appearance.Options.UseBackColor = True
        Me.chkPferdeHV.Properties.Appearance.Options.UseFont = True
        Me.chkPferdeHV.Properties.Appearance.Options.UseForeColor = True
        Me.chkPferdeHV.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPferdeHV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPferdeHV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPferdeHV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkPferdeHV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkPferdeHV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkPferdeHV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkPferdeHV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPferdeHV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPferdeHV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkPferdeHV.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkPferdeHV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkPferdeHV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkPferdeHV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPferdeHV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPferdeHV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkPferdeHV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkPferdeHV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkPferdeHV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkPferdeHV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPferdeHV.Properties.Caption = "Reit- und Zugtiere (private Tierhaltung)"
        Me.chkPferdeHV.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkPferdeHV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkPferdeHV.Size = New System.Drawing.Size(313, 19)
        Me.chkPferdeHV.TabIndex = 22
        Me.chkPferdeHV.Tag = "Save"
        '
        'curBeitragPferdeHV
        '
        Me.curBeitragPferdeHV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragPferdeHV.EditValue = ""
        Me.curBeitragPferdeHV.Fehlermeldung = Nothing
        Me.curBeitragPferdeHV.HideValueByDisabling = False
        Me.curBeitragPferdeHV.IsError = False
        Me.curBeitragPferdeHV.IsPflichtfeld = False
        Me.curBeitragPferdeHV.IsReadOnly = True
        Me.curBeitragPferdeHV.KillValueByDisabling = True
        Me.curBeitragPferdeHV.Location = New System.Drawing.Point(815, 142)
        Me.curBeitragPferdeHV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitragPferdeHV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragPferdeHV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragPferdeHV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragPferdeHV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragPferdeHV.Name = "curBeitragPferdeHV"
        Me.curBeitragPferdeHV.NullByDisabled = True
        Me.curBeitragPferdeHV.NumericFormat = "n2"
        Me.curBeitragPferdeHV.Precision = 2
        Me.curBeitragPferdeHV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragPferdeHV.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBeitragPferdeHV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragPferdeHV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragPferdeHV.Properties.Appearance.Options.UseBackColor = True
        Me.curBeitragPferdeHV.Properties.Appearance.Options.UseFont = True
        Me.curBeitragPferdeHV.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragPferdeHV.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragPferdeHV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragPferdeHV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitragPferdeHV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragPferdeHV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragPferdeHV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragPferdeHV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragPferdeHV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragPferdeHV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragPferdeHV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragPferdeHV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragPferdeHV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragPferdeHV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragPferdeHV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragPferdeHV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitragPferdeHV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragPferdeHV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragPferdeHV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragPferdeHV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragPferdeHV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragPferdeHV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragPferdeHV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragPferdeHV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragPferdeHV.Properties.AutoHeight = False
        Me.curBeitragPferdeHV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitragPferdeHV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragPferdeHV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragPferdeHV.Properties.ReadOnly = True
        Me.curBeitragPferdeHV.Round1000 = False
        Me.curBeitragPferdeHV.ShowErrorMsg = True
        Me.curBeitragPferdeHV.ShowZeroValue = False
        Me.curBeitragPferdeHV.Size = New System.Drawing.Size(90, 25)
        Me.curBeitragPferdeHV.TabIndex = 28
        Me.curBeitragPferdeHV.TabStop = False
        '
        'txtWagnisPferdeHV
        '
        Me.txtWagnisPferdeHV.EditValue = ""
        Me.txtWagnisPferdeHV.Fehlermeldung = Nothing
        Me.txtWagnisPferdeHV.HideValueByDisabling = True
        Me.txtWagnisPferdeHV.IsError = False
        Me.txtWagnisPferdeHV.IsPflichtfeld = False
        Me.txtWagnisPferdeHV.IsReadOnly = True
        Me.txtWagnisPferdeHV.KillValueByDisabling = False
        Me.txtWagnisPferdeHV.Location = New System.Drawing.Point(345, 143)
        Me.txtWagnisPferdeHV.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtWagnisPferdeHV.Name = "txtWagnisPferdeHV"
        Me.txtWagnisPferdeHV.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtWagnisPferdeHV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnisPferdeHV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtWagnisPferdeHV.Properties.Appearance.Options.UseBackColor = True
        Me.txtWagnisPferdeHV.Properties.Appearance.Options.UseFont = True
        Me.txtWagnisPferdeHV.Properties.Appearance.Options.UseForeColor = True
        Me.txtWagnisPferdeHV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtWagnisPferdeHV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnisPferdeHV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtWagnisPferdeHV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtWagnisPferdeHV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtWagnisPferdeHV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtWagnisPferdeHV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtWagnisPferdeHV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtWagnisPferdeHV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnisPferdeHV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtWagnisPferdeHV.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtWagnisPferdeHV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtWagnisPferdeHV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtWagnisPferdeHV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnisPferdeHV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtWagnisPferdeHV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtWagnisPferdeHV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtWagnisPferdeHV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtWagnisPferdeHV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtWagnisPferdeHV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtWagnisPferdeHV.Properties.AutoHeight = False
        Me.txtWagnisPferdeHV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtWagnisPferdeHV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtWagnisPferdeHV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWagnisPferdeHV.Properties.ReadOnly = True
        Me.txtWagnisPferdeHV.Size = New System.Drawing.Size(64, 25)
        Me.txtWagnisPferdeHV.TabIndex = 23
        Me.txtWagnisPferdeHV.TabStop = False
        '
        'intMengePferdeHV
        '
        Me.intMengePferdeHV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intMengePferdeHV.EditValue = ""
        Me.intMengePferdeHV.Enabled = False
        Me.intMengePferdeHV.Fehlermeldung = Nothing
        Me.intMengePferdeHV.HideValueByDisabling = True
        Me.intMengePferdeHV.IsError = False
        Me.intMengePferdeHV.IsPflichtfeld = False
        Me.intMengePferdeHV.IsReadOnly = False
        Me.intMengePferdeHV.KillValueByDisabling = False
        Me.intMengePferdeHV.Location = New System.Drawing.Point(424, 143)
        Me.intMengePferdeHV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intMengePferdeHV.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.intMengePferdeHV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intMengePferdeHV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intMengePferdeHV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intMengePferdeHV.Name = "intMengePferdeHV"
        Me.intMengePferdeHV.NullByDisabled = True
        Me.intMengePferdeHV.NumericFormat = "n0"
        Me.intMengePferdeHV.Precision = 0
        Me.intMengePferdeHV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intMengePferdeHV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengePferdeHV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intMengePferdeHV.Properties.Appearance.Options.UseFont = True
        Me.intMengePferdeHV.Properties.Appearance.Options.UseForeColor = True
        Me.intMengePferdeHV.Properties.Appearance.Options.UseTextOptions = True
        Me.intMengePferdeHV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intMengePferdeHV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intMengePferdeHV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengePferdeHV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intMengePferdeHV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intMengePferdeHV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intMengePferdeHV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intMengePferdeHV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intMengePferdeHV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intMengePferdeHV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengePferdeHV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intMengePferdeHV.Properties.AppearanceFocused.Options.UseFont = True
        Me.intMengePferdeHV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intMengePferdeHV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intMengePferdeHV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengePferdeHV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intMengePferdeHV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intMengePferdeHV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intMengePferdeHV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intMengePferdeHV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intMengePferdeHV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intMengePferdeHV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intMengePferdeHV.Properties.AutoHeight = False
        Me.intMengePferdeHV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.intMengePferdeHV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intMengePferdeHV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intMengePferdeHV.Round1000 = False
        Me.intMengePferdeHV.ShowErrorMsg = True
        Me.intMengePferdeHV.ShowZeroValue = False
        Me.intMengePferdeHV.Size = New System.Drawing.Size(60, 25)
        Me.intMengePferdeHV.TabIndex = 24
        Me.intMengePferdeHV.Tag = "Save"
        '
        'grp01Versicherungsumfang
        '
        Me.grp01Versicherungsumfang.AktivesPanel = True
        Me.grp01Versicherungsumfang.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp01Versicherungsumfang.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp01Versicherungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01Versicherungsumfang.Appearance.Options.UseBackColor = True
        Me.grp01Versicherungsumfang.Appearance.Options.UseBorderColor = True
        Me.grp01Versicherungsumfang.Appearance.Options.UseFont = True
        Me.grp01Versicherungsumfang.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01Versicherungsumfang.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp01Versicherungsumfang.AppearanceCaption.Options.UseFont = True
        Me.grp01Versicherungsumfang.AppearanceCaption.Options.UseForeColor = True
        Me.grp01Versicherungsumfang.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01Versicherungsumfang.Controls.Add(Me.cmbVSU)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabel9)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblTransport)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR12)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR32)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR11)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR13)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR9)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR8)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR10)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR4)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR6)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR1)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR2)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR7)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR3)
        Me.grp01Versicherungsumfang.Controls.Add(Me.GenLabelEUR5)
        Me.grp01Versicherungsumfang.Controls.Add(Me.infoUSV04Umweltschadensversicherung)
        Me.grp01Versicherungsumfang.Controls.Add(Me.optUmweltrisiken)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblFussnote)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblWagnis1)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblWagnis)
        Me.grp01Versicherungsumfang.Controls.Add(Me.chkFilialen)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblWagnis3)
        Me.grp01Versicherungsumfang.Controls.Add(Me.LabelControl7)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblWagnis4)
        Me.grp01Versicherungsumfang.Controls.Add(Me.intMenge3)
        Me.grp01Versicherungsumfang.Controls.Add(Me.txtWagnis1)
        Me.grp01Versicherungsumfang.Controls.Add(Me.intAnzFilialen)
        Me.grp01Versicherungsumfang.Controls.Add(Me.txtWagnis3)
        Me.grp01Versicherungsumfang.Controls.Add(Me.txtWagnis4)
        Me.grp01Versicherungsumfang.Controls.Add(Me.txtWagnis5)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curMenge1)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curMenge4)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curMenge5)
        Me.grp01Versicherungsumfang.Controls.Add(Me.bsHaft1)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblMenge)
        Me.grp01Versicherungsumfang.Controls.Add(Me.bsHaft3)
        Me.grp01Versicherungsumfang.Controls.Add(Me.bsHaft4)
        Me.grp01Versicherungsumfang.Controls.Add(Me.bsHaft5)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblBeitragssatz)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curMindestbeitrag1)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curMindestbeitrag3)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curMindestbeitrag4)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curMindestbeitrag5)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblMindestbeitrag)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curBeitrag1)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curBeitrag3)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curBeitrag4)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curBeitrag5)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblBeitrag)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblWagnis5)
        Me.grp01Versicherungsumfang.Controls.Add(Me.unitHaft1)
        Me.grp01Versicherungsumfang.Controls.Add(Me.unitHaft4)
        Me.grp01Versicherungsumfang.Controls.Add(Me.unitHaft5)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblHinweisHaftBüro)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblHinweisMBLGS)
        Me.grp01Versicherungsumfang.FireScrollEventOnMouseWheel = True
        Me.grp01Versicherungsumfang.Label = "Versicherungsumfang"
        Me.grp01Versicherungsumfang.Location = New System.Drawing.Point(0, 0)
        Me.grp01Versicherungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01Versicherungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01Versicherungsumfang.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01Versicherungsumfang.Name = "grp01Versicherungsumfang"
        Me.grp01Versicherungsumfang.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01Versicherungsumfang.Size = New System.Drawing.Size(944, 369)
        Me.grp01Versicherungsumfang.TabIndex = 0
        Me.grp01Versicherungsumfang.UseDisabledStatePainter = False
        '
        'cmbVSU
        '
        Me.cmbVSU.EditValue = "3.000.000 EUR pauschal für Personen-, Sach- und Vermögensschäden"
        Me.cmbVSU.Fehlermeldung = Nothing
        Me.cmbVSU.IsError = False
        Me.cmbVSU.IsPflichtfeld = False
        Me.cmbVSU.IsReadOnly = False
        Me.cmbVSU.Location = New System.Drawing.Point(345, 28)
        Me.cmbVSU.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbVSU.Name = "cmbVSU"
        Me.cmbVSU.OnlyListentries = True
        Me.cmbVSU.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbVSU.Properties.Appearance.Options.UseBackColor = True
        Me.cmbVSU.Properties.Appearance.Options.UseFont = True
        Me.cmbVSU.Properties.Appearance.Options.UseForeColor = True
        Me.cmbVSU.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbVSU.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbVSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbVSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVSU.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVSU.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbVSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbVSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbVSU.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbVSU.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    End Sub

End Class

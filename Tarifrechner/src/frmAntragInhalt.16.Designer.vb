Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.curRechenweg_B_ED_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_B_ED_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_B_ED_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_ED_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_B_ED_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_B_ED_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_B_ED_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_B_ED_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_ED_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_ED_BU.Properties.AutoHeight = False
        Me.curRechenweg_B_ED_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_B_ED_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_B_ED_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_ED_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_B_ED_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_ED_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_B_ED_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_B_ED_BU.Properties.ReadOnly = True
        Me.curRechenweg_B_ED_BU.Round1000 = False
        Me.curRechenweg_B_ED_BU.ShowErrorMsg = True
        Me.curRechenweg_B_ED_BU.ShowZeroValue = False
        Me.curRechenweg_B_ED_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_B_ED_BU.TabIndex = 440
        Me.curRechenweg_B_ED_BU.TabStop = False
        '
        'curRechenweg_B_F_BU
        '
        Me.curRechenweg_B_F_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_F_BU.EditValue = ""
        Me.curRechenweg_B_F_BU.Fehlermeldung = Nothing
        Me.curRechenweg_B_F_BU.HideValueByDisabling = False
        Me.curRechenweg_B_F_BU.IsError = False
        Me.curRechenweg_B_F_BU.IsPflichtfeld = False
        Me.curRechenweg_B_F_BU.IsReadOnly = True
        Me.curRechenweg_B_F_BU.KillValueByDisabling = True
        Me.curRechenweg_B_F_BU.Location = New System.Drawing.Point(302, 97)
        Me.curRechenweg_B_F_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_B_F_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_B_F_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_F_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_B_F_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_B_F_BU.Name = "curRechenweg_B_F_BU"
        Me.curRechenweg_B_F_BU.NullByDisabled = True
        Me.curRechenweg_B_F_BU.NumericFormat = "n2"
        Me.curRechenweg_B_F_BU.Precision = 2
        Me.curRechenweg_B_F_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_B_F_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_B_F_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_F_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_F_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_B_F_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_B_F_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_B_F_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_B_F_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_F_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_F_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_F_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_F_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_B_F_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_B_F_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_B_F_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_B_F_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_F_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_F_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_F_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_B_F_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_B_F_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_F_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_F_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_F_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_B_F_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_B_F_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_B_F_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_B_F_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_F_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_F_BU.Properties.AutoHeight = False
        Me.curRechenweg_B_F_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_B_F_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_B_F_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_F_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_B_F_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_F_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_B_F_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_B_F_BU.Properties.ReadOnly = True
        Me.curRechenweg_B_F_BU.Round1000 = False
        Me.curRechenweg_B_F_BU.ShowErrorMsg = True
        Me.curRechenweg_B_F_BU.ShowZeroValue = False
        Me.curRechenweg_B_F_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_B_F_BU.TabIndex = 439
        Me.curRechenweg_B_F_BU.TabStop = False
        '
        'bsRechenweg_BS_LW_BU
        '
        Me.bsRechenweg_BS_LW_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_BS_LW_BU.EditValue = ""
        Me.bsRechenweg_BS_LW_BU.Fehlermeldung = Nothing
        Me.bsRechenweg_BS_LW_BU.HideValueByDisabling = False
        Me.bsRechenweg_BS_LW_BU.IsError = False
        Me.bsRechenweg_BS_LW_BU.IsPflichtfeld = False
        Me.bsRechenweg_BS_LW_BU.IsReadOnly = True
        Me.bsRechenweg_BS_LW_BU.KillValueByDisabling = True
        Me.bsRechenweg_BS_LW_BU.Location = New System.Drawing.Point(514, 52)
        Me.bsRechenweg_BS_LW_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bsRechenweg_BS_LW_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRechenweg_BS_LW_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_BS_LW_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRechenweg_BS_LW_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRechenweg_BS_LW_BU.Name = "bsRechenweg_BS_LW_BU"
        Me.bsRechenweg_BS_LW_BU.NullByDisabled = True
        Me.bsRechenweg_BS_LW_BU.NumericFormat = "n5"
        Me.bsRechenweg_BS_LW_BU.Precision = 5
        Me.bsRechenweg_BS_LW_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRechenweg_BS_LW_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsRechenweg_BS_LW_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_LW_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_LW_BU.Properties.Appearance.Options.UseBackColor = True
        Me.bsRechenweg_BS_LW_BU.Properties.Appearance.Options.UseFont = True
        Me.bsRechenweg_BS_LW_BU.Properties.Appearance.Options.UseForeColor = True
        Me.bsRechenweg_BS_LW_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRechenweg_BS_LW_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_LW_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_LW_BU.Properties.AutoHeight = False
        Me.bsRechenweg_BS_LW_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_BS_LW_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_BS_LW_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_LW_BU.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_BS_LW_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_LW_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_BS_LW_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_BS_LW_BU.Properties.ReadOnly = True
        Me.bsRechenweg_BS_LW_BU.Round1000 = False
        Me.bsRechenweg_BS_LW_BU.ShowErrorMsg = True
        Me.bsRechenweg_BS_LW_BU.ShowZeroValue = False
        Me.bsRechenweg_BS_LW_BU.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_BS_LW_BU.TabIndex = 449
        Me.bsRechenweg_BS_LW_BU.TabStop = False
        '
        'bsRechenweg_BS_ST_BU
        '
        Me.bsRechenweg_BS_ST_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_BS_ST_BU.EditValue = ""
        Me.bsRechenweg_BS_ST_BU.Fehlermeldung = Nothing
        Me.bsRechenweg_BS_ST_BU.HideValueByDisabling = False
        Me.bsRechenweg_BS_ST_BU.IsError = False
        Me.bsRechenweg_BS_ST_BU.IsPflichtfeld = False
        Me.bsRechenweg_BS_ST_BU.IsReadOnly = True
        Me.bsRechenweg_BS_ST_BU.KillValueByDisabling = True
        Me.bsRechenweg_BS_ST_BU.Location = New System.Drawing.Point(620, 52)
        Me.bsRechenweg_BS_ST_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bsRechenweg_BS_ST_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRechenweg_BS_ST_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_BS_ST_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRechenweg_BS_ST_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRechenweg_BS_ST_BU.Name = "bsRechenweg_BS_ST_BU"
        Me.bsRechenweg_BS_ST_BU.NullByDisabled = True
        Me.bsRechenweg_BS_ST_BU.NumericFormat = "n5"
        Me.bsRechenweg_BS_ST_BU.Precision = 5
        Me.bsRechenweg_BS_ST_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRechenweg_BS_ST_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsRechenweg_BS_ST_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_ST_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_ST_BU.Properties.Appearance.Options.UseBackColor = True
        Me.bsRechenweg_BS_ST_BU.Properties.Appearance.Options.UseFont = True
        Me.bsRechenweg_BS_ST_BU.Properties.Appearance.Options.UseForeColor = True
        Me.bsRechenweg_BS_ST_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRechenweg_BS_ST_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_ST_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_ST_BU.Properties.AutoHeight = False
        Me.bsRechenweg_BS_ST_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_BS_ST_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_BS_ST_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_ST_BU.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_BS_ST_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_ST_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_BS_ST_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_BS_ST_BU.Properties.ReadOnly = True
        Me.bsRechenweg_BS_ST_BU.Round1000 = False
        Me.bsRechenweg_BS_ST_BU.ShowErrorMsg = True
        Me.bsRechenweg_BS_ST_BU.ShowZeroValue = False
        Me.bsRechenweg_BS_ST_BU.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_BS_ST_BU.TabIndex = 451
        Me.bsRechenweg_BS_ST_BU.TabStop = False
        '
        'bsRechenweg_BS_Elem_BU
        '
        Me.bsRechenweg_BS_Elem_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_BS_Elem_BU.EditValue = ""
        Me.bsRechenweg_BS_Elem_BU.Fehlermeldung = Nothing
        Me.bsRechenweg_BS_Elem_BU.HideValueByDisabling = False
        Me.bsRechenweg_BS_Elem_BU.IsError = False
        Me.bsRechenweg_BS_Elem_BU.IsPflichtfeld = False
        Me.bsRechenweg_BS_Elem_BU.IsReadOnly = True
        Me.bsRechenweg_BS_Elem_BU.KillValueByDisabling = True
        Me.bsRechenweg_BS_Elem_BU.Location = New System.Drawing.Point(726, 52)
        Me.bsRechenweg_BS_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bsRechenweg_BS_Elem_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRechenweg_BS_Elem_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_BS_Elem_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRechenweg_BS_Elem_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRechenweg_BS_Elem_BU.Name = "bsRechenweg_BS_Elem_BU"
        Me.bsRechenweg_BS_Elem_BU.NullByDisabled = True
        Me.bsRechenweg_BS_Elem_BU.NumericFormat = "n5"
        Me.bsRechenweg_BS_Elem_BU.Precision = 5
        Me.bsRechenweg_BS_Elem_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRechenweg_BS_Elem_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsRechenweg_BS_Elem_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_Elem_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_Elem_BU.Properties.Appearance.Options.UseBackColor = True
        Me.bsRechenweg_BS_Elem_BU.Properties.Appearance.Options.UseFont = True
        Me.bsRechenweg_BS_Elem_BU.Properties.Appearance.Options.UseForeColor = True
        Me.bsRechenweg_BS_Elem_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRechenweg_BS_Elem_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_Elem_BU.Properties.AutoHeight = False
        Me.bsRechenweg_BS_Elem_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_BS_Elem_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_BS_Elem_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_Elem_BU.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_BS_Elem_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_Elem_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_BS_Elem_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_BS_Elem_BU.Properties.ReadOnly = True
        Me.bsRechenweg_BS_Elem_BU.Round1000 = False
        Me.bsRechenweg_BS_Elem_BU.ShowErrorMsg = True
        Me.bsRechenweg_BS_Elem_BU.ShowZeroValue = False
        Me.bsRechenweg_BS_Elem_BU.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_BS_Elem_BU.TabIndex = 520
        Me.bsRechenweg_BS_Elem_BU.TabStop = False
        '
        'grpRechenweg
        '
        Me.grpRechenweg.AktivesPanel = False
        Me.grpRechenweg.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpRechenweg.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpRechenweg.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpRechenweg.Appearance.Options.UseBackColor = True
        Me.grpRechenweg.Appearance.Options.UseBorderColor = True
        Me.grpRechenweg.Appearance.Options.UseFont = True
        Me.grpRechenweg.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpRechenweg.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpRechenweg.AppearanceCaption.Options.UseFont = True
        Me.grpRechenweg.AppearanceCaption.Options.UseForeColor = True
        Me.grpRechenweg.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR113)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR114)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR115)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR116)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR109)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR110)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR111)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR112)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR105)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR106)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR107)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR108)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR101)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR102)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR103)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR104)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR97)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR98)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR99)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR100)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR93)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR94)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR95)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR96)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR89)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR90)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR91)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR92)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR85)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR86)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR87)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR88)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR81)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR82)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR83)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR84)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR70)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR74)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR79)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR80)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR32)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR37)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR54)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR58)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR75)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR76)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR77)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR78)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR71)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR72)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR73)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR67)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR68)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR69)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR63)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR64)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR65)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR66)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR59)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR60)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR61)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR62)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR55)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR56)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR57)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR38)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR52)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR53)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR35)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR36)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR17)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR29)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR30)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR31)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS8_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS8_ED)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS8_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS8_F)
        Me.grpRechenweg.Controls.Add(Me.lblStaffelMindestbeitrag)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_ED_StaffelMB)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_LW_StaffelMB)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_346_ST)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_16c)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_346_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_346_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_346_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_345_ST)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_16b)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_345_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_345_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_345_F)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS0_ST)
        Me.grpRechenweg.Controls.Add(Me.LabelControl30)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS0_LW)
        Me.grpRechenweg.Controls.Add(Me.LabelControl31)
        Me.grpRechenweg.Controls.Add(Me.LabelControl32)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS0_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_314_ST)
        Me.grpRechenweg.Controls.Add(Me.LabelControl34)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_314_LW)
        Me.grpRechenweg.Controls.Add(Me.LabelControl35)
        Me.grpRechenweg.Controls.Add(Me.LabelControl36)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_314_ED)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_1c)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BB)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_1b)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_NB)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_BS_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_BS_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_BS_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_BS_LW)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_BS_ED)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_BS_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_BS_F)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_35_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_BS_F)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_35_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_35_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_35_LW)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_35_ED)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_35_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_35_F)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS2_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_35_F)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS2_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS2_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS2_LW)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS2_ED)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS2_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_323_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_323_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_323_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_323_LW)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_323_ED)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_323_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS1_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS1_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS1_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS1_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS1_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS1_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS1_F)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_33_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS1_F)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_33_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_33_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_33_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_33_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_33_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_33_F)
    End Sub

End Class

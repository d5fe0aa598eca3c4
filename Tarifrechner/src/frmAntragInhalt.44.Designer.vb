Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart46()
        Me.curJBB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_ST.Properties.AutoHeight = False
        Me.curJBB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_ST.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_ST.Properties.ReadOnly = True
        Me.curJBB_ST.Round1000 = False
        Me.curJBB_ST.ShowErrorMsg = True
        Me.curJBB_ST.ShowZeroValue = False
        Me.curJBB_ST.Size = New System.Drawing.Size(80, 25)
        Me.curJBB_ST.TabIndex = 7
        Me.curJBB_ST.TabStop = False
        '
        'lblJBB_ED
        '
        Me.lblJBB_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblJBB_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJBB_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJBB_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblJBB_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblJBB_ED.Location = New System.Drawing.Point(17, 69)
        Me.lblJBB_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJBB_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJBB_ED.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblJBB_ED.Name = "lblJBB_ED"
        Me.lblJBB_ED.Size = New System.Drawing.Size(52, 16)
        Me.lblJBB_ED.TabIndex = 2
        Me.lblJBB_ED.Text = EINBRUCH
        Me.lblJBB_ED.ToolTip = "Einbruchdiebstahl"
        '
        'curJBB_LW
        '
        Me.curJBB_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_LW.EditValue = ""
        Me.curJBB_LW.Fehlermeldung = Nothing
        Me.curJBB_LW.HideValueByDisabling = True
        Me.curJBB_LW.IsError = False
        Me.curJBB_LW.IsPflichtfeld = False
        Me.curJBB_LW.IsReadOnly = True
        Me.curJBB_LW.KillValueByDisabling = True
        Me.curJBB_LW.Location = New System.Drawing.Point(75, 95)
        Me.curJBB_LW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curJBB_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_LW.Name = "curJBB_LW"
        Me.curJBB_LW.NullByDisabled = True
        Me.curJBB_LW.NumericFormat = "n2"
        Me.curJBB_LW.Precision = 2
        Me.curJBB_LW.Properties.AllowFocused = False
        Me.curJBB_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_LW.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.curJBB_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_LW.Properties.Appearance.Options.UseFont = True
        Me.curJBB_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_LW.Properties.AutoHeight = False
        Me.curJBB_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_LW.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_LW.Properties.ReadOnly = True
        Me.curJBB_LW.Round1000 = False
        Me.curJBB_LW.ShowErrorMsg = True
        Me.curJBB_LW.ShowZeroValue = False
        Me.curJBB_LW.Size = New System.Drawing.Size(80, 25)
        Me.curJBB_LW.TabIndex = 5
        Me.curJBB_LW.TabStop = False
        '
        'lblJBB_F
        '
        Me.lblJBB_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblJBB_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJBB_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJBB_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblJBB_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblJBB_F.Location = New System.Drawing.Point(17, 37)
        Me.lblJBB_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJBB_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJBB_F.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblJBB_F.Name = "lblJBB_F"
        Me.lblJBB_F.Size = New System.Drawing.Size(52, 16)
        Me.lblJBB_F.TabIndex = 0
        Me.lblJBB_F.Text = FEUER
        Me.lblJBB_F.ToolTip = "Feuer"
        '
        'curJBB_F
        '
        Me.curJBB_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_F.EditValue = ""
        Me.curJBB_F.Fehlermeldung = Nothing
        Me.curJBB_F.HideValueByDisabling = True
        Me.curJBB_F.IsError = False
        Me.curJBB_F.IsPflichtfeld = False
        Me.curJBB_F.IsReadOnly = True
        Me.curJBB_F.KillValueByDisabling = True
        Me.curJBB_F.Location = New System.Drawing.Point(75, 31)
        Me.curJBB_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curJBB_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_F.Name = "curJBB_F"
        Me.curJBB_F.NullByDisabled = True
        Me.curJBB_F.NumericFormat = "n2"
        Me.curJBB_F.Precision = 2
        Me.curJBB_F.Properties.AllowFocused = False
        Me.curJBB_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_F.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.curJBB_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_F.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_F.Properties.Appearance.Options.UseFont = True
        Me.curJBB_F.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_F.Properties.AutoHeight = False
        Me.curJBB_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_F.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_F.Properties.ReadOnly = True
        Me.curJBB_F.Round1000 = False
        Me.curJBB_F.ShowErrorMsg = True
        Me.curJBB_F.ShowZeroValue = False
        Me.curJBB_F.Size = New System.Drawing.Size(80, 25)
        Me.curJBB_F.TabIndex = 1
        Me.curJBB_F.TabStop = False
        '
        'lblJBB_GS
        '
        Me.lblJBB_GS.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblJBB_GS.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJBB_GS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJBB_GS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblJBB_GS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblJBB_GS.Location = New System.Drawing.Point(185, 133)
        Me.lblJBB_GS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJBB_GS.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJBB_GS.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblJBB_GS.Name = "lblJBB_GS"
        Me.lblJBB_GS.Size = New System.Drawing.Size(52, 17)
        Me.lblJBB_GS.TabIndex = 18
        Me.lblJBB_GS.Text = "Gesamt"
        '
        'lblJBB_GL
        '
        Me.lblJBB_GL.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblJBB_GL.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJBB_GL.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJBB_GL.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblJBB_GL.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblJBB_GL.Location = New System.Drawing.Point(185, 69)
        Me.lblJBB_GL.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJBB_GL.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJBB_GL.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblJBB_GL.Name = "lblJBB_GL"
        Me.lblJBB_GL.Size = New System.Drawing.Size(52, 16)
        Me.lblJBB_GL.TabIndex = 10
        Me.lblJBB_GL.Text = "GL"
        Me.lblJBB_GL.ToolTip = "Glas"
        '
        'curJBB_GS
        '
        Me.curJBB_GS.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_GS.EditValue = ""
        Me.curJBB_GS.Fehlermeldung = Nothing
        Me.curJBB_GS.HideValueByDisabling = True
        Me.curJBB_GS.IsError = False
        Me.curJBB_GS.IsPflichtfeld = False
        Me.curJBB_GS.IsReadOnly = True
        Me.curJBB_GS.KillValueByDisabling = True
        Me.curJBB_GS.Location = New System.Drawing.Point(243, 127)
        Me.curJBB_GS.Margin = New System.Windows.Forms.Padding(10, 7, 3, 7)
        Me.curJBB_GS.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_GS.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_GS.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_GS.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_GS.Name = "curJBB_GS"
        Me.curJBB_GS.NullByDisabled = True
        Me.curJBB_GS.NumericFormat = "n2"
        Me.curJBB_GS.Precision = 2
        Me.curJBB_GS.Properties.AllowFocused = False
        Me.curJBB_GS.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_GS.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJBB_GS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.curJBB_GS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GS.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_GS.Properties.Appearance.Options.UseFont = True
        Me.curJBB_GS.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_GS.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_GS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_GS.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_GS.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GS.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GS.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_GS.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_GS.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_GS.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_GS.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_GS.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GS.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GS.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_GS.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_GS.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.curJBB_GS.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GS.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GS.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_GS.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_GS.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_GS.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_GS.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_GS.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_GS.Properties.AutoHeight = False
        Me.curJBB_GS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_GS.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_GS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_GS.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_GS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_GS.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_GS.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_GS.Properties.ReadOnly = True
        Me.curJBB_GS.Round1000 = False
        Me.curJBB_GS.ShowErrorMsg = True
        Me.curJBB_GS.ShowZeroValue = False
        Me.curJBB_GS.Size = New System.Drawing.Size(80, 25)
        Me.curJBB_GS.TabIndex = 19
        Me.curJBB_GS.TabStop = False
        '
        'lblJBB_GG
        '
        Me.lblJBB_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblJBB_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJBB_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJBB_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblJBB_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblJBB_GG.Location = New System.Drawing.Point(185, 37)
        Me.lblJBB_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJBB_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJBB_GG.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblJBB_GG.Name = "lblJBB_GG"
        Me.lblJBB_GG.Size = New System.Drawing.Size(37, 14)
        Me.lblJBB_GG.TabIndex = 8
        Me.lblJBB_GG.Text = "Inhalt"
        '
        'curJBB_GL
        '
        Me.curJBB_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_GL.EditValue = ""
        Me.curJBB_GL.Fehlermeldung = Nothing
        Me.curJBB_GL.HideValueByDisabling = True
        Me.curJBB_GL.IsError = False
        Me.curJBB_GL.IsPflichtfeld = False
        Me.curJBB_GL.IsReadOnly = True
        Me.curJBB_GL.KillValueByDisabling = True
        Me.curJBB_GL.Location = New System.Drawing.Point(243, 63)
        Me.curJBB_GL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curJBB_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_GL.Name = "curJBB_GL"
        Me.curJBB_GL.NullByDisabled = True
        Me.curJBB_GL.NumericFormat = "n2"
        Me.curJBB_GL.Precision = 2
        Me.curJBB_GL.Properties.AllowFocused = False
        Me.curJBB_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJBB_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_GL.Properties.Appearance.Options.UseFont = True
        Me.curJBB_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_GL.Properties.AutoHeight = False
        Me.curJBB_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_GL.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_GL.Properties.ReadOnly = True
        Me.curJBB_GL.Round1000 = False
        Me.curJBB_GL.ShowErrorMsg = True
        Me.curJBB_GL.ShowZeroValue = False
        Me.curJBB_GL.Size = New System.Drawing.Size(80, 25)
        Me.curJBB_GL.TabIndex = 11
        Me.curJBB_GL.TabStop = False
        '
        'curJBB_GG
        '
        Me.curJBB_GG.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_GG.EditValue = ""
        Me.curJBB_GG.Fehlermeldung = Nothing
        Me.curJBB_GG.HideValueByDisabling = True
        Me.curJBB_GG.IsError = False
        Me.curJBB_GG.IsPflichtfeld = False
        Me.curJBB_GG.IsReadOnly = True
        Me.curJBB_GG.KillValueByDisabling = True
        Me.curJBB_GG.Location = New System.Drawing.Point(243, 31)
        Me.curJBB_GG.Margin = New System.Windows.Forms.Padding(7, 4, 3, 4)
        Me.curJBB_GG.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_GG.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_GG.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_GG.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_GG.Name = "curJBB_GG"
        Me.curJBB_GG.NullByDisabled = True
        Me.curJBB_GG.NumericFormat = "n2"
        Me.curJBB_GG.Precision = 2
        Me.curJBB_GG.Properties.AllowFocused = False
        Me.curJBB_GG.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_GG.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJBB_GG.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GG.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GG.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_GG.Properties.Appearance.Options.UseFont = True
        Me.curJBB_GG.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_GG.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_GG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_GG.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_GG.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GG.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GG.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_GG.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_GG.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_GG.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_GG.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_GG.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GG.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GG.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_GG.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_GG.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_GG.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GG.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GG.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_GG.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_GG.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_GG.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_GG.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_GG.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_GG.Properties.AutoHeight = False
        Me.curJBB_GG.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_GG.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_GG.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_GG.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_GG.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_GG.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_GG.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_GG.Properties.ReadOnly = True
        Me.curJBB_GG.Round1000 = False
        Me.curJBB_GG.ShowErrorMsg = True
        Me.curJBB_GG.ShowZeroValue = False
        Me.curJBB_GG.Size = New System.Drawing.Size(80, 25)
        Me.curJBB_GG.TabIndex = 9
        Me.curJBB_GG.TabStop = False
        '
        'grpTarifierungsmerkmale
        '
        Me.grpTarifierungsmerkmale.AktivesPanel = False
        Me.grpTarifierungsmerkmale.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpTarifierungsmerkmale.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpTarifierungsmerkmale.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpTarifierungsmerkmale.Appearance.Options.UseBackColor = True
        Me.grpTarifierungsmerkmale.Appearance.Options.UseBorderColor = True
        Me.grpTarifierungsmerkmale.Appearance.Options.UseFont = True
        Me.grpTarifierungsmerkmale.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpTarifierungsmerkmale.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpTarifierungsmerkmale.AppearanceCaption.Options.UseFont = True
        Me.grpTarifierungsmerkmale.AppearanceCaption.Options.UseForeColor = True
        Me.grpTarifierungsmerkmale.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpTarifierungsmerkmale.Controls.Add(Me.txtBANR)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblBANR)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.cmbHauptwagnis)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.GenLabel2)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.infoTarifSpezial1)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.infoTarifGewerbe1)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.GenLabel1)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.cmdSearch)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.chkCalc_BHV)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.chkCalc_TV)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.chkCalc_GG)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.chkCalc_TR)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.cmbNavigator)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.optTarifSpezial)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.chkCalc_GL)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblCalcRisikoPLZ)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.cmbRKZ)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.txtRisikozone)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblRisikozone)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblSicherheitsklasse)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblBetriebsart)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblNavigator)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.txtSicherheitsklasse)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblRKZ)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblRisikogruppe)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.txtCalcRisikoPLZ)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.optTarifNormaltarif)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.txtRisikogruppe)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.optTarifGewerbe)
        Me.grpTarifierungsmerkmale.Label = "Hauptwagnis"
        Me.grpTarifierungsmerkmale.Location = New System.Drawing.Point(5, 5)
        Me.grpTarifierungsmerkmale.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpTarifierungsmerkmale.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpTarifierungsmerkmale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpTarifierungsmerkmale.Name = "grpTarifierungsmerkmale"
        Me.grpTarifierungsmerkmale.Padding = New System.Windows.Forms.Padding(5)
        Me.grpTarifierungsmerkmale.Size = New System.Drawing.Size(592, 162)
        Me.grpTarifierungsmerkmale.TabIndex = 0
        '
        'txtBANR
        '
        Me.txtBANR.EditValue = ""
        Me.txtBANR.Fehlermeldung = Nothing
    End Sub
End Class

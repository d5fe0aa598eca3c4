Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        '
        'curBTVSeLW
        '
        Me.curBTVSeLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBTVSeLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBTVSeLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBTVSeLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBTVSeLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBTVSeLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBTVSeLW.Properties.AutoHeight = False
        Me.curBTVSeLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBTVSeLW.Properties.DisplayFormat.FormatString = "c2"
        Me.curBTVSeLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBTVSeLW.Properties.EditFormat.FormatString = "c2"
        Me.curBTVSeLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBTVSeLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBTVSeLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBTVSeLW.Properties.ReadOnly = True
        Me.curBTVSeLW.Round1000 = False
        Me.curBTVSeLW.ShowErrorMsg = True
        Me.curBTVSeLW.ShowZeroValue = False
        Me.curBTVSeLW.Size = New System.Drawing.Size(80, 25)
        Me.curBTVSeLW.TabIndex = 10
        Me.curBTVSeLW.TabStop = False
        '
        'lblBruchteilVSe
        '
        Me.lblBruchteilVSe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruchteilVSe.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruchteilVSe.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruchteilVSe.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBruchteilVSe.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruchteilVSe.Location = New System.Drawing.Point(12, 84)
        Me.lblBruchteilVSe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruchteilVSe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruchteilVSe.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblBruchteilVSe.Name = "lblBruchteilVSe"
        Me.lblBruchteilVSe.Size = New System.Drawing.Size(184, 14)
        Me.lblBruchteilVSe.TabIndex = 8
        Me.lblBruchteilVSe.Text = "Gesamt-VS zum Bruchteil von"
        '
        'curBTVSeED
        '
        Me.curBTVSeED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBTVSeED.EditValue = ""
        Me.curBTVSeED.Fehlermeldung = Nothing
        Me.curBTVSeED.HideValueByDisabling = False
        Me.curBTVSeED.IsError = False
        Me.curBTVSeED.IsPflichtfeld = False
        Me.curBTVSeED.IsReadOnly = True
        Me.curBTVSeED.KillValueByDisabling = True
        Me.curBTVSeED.Location = New System.Drawing.Point(460, 79)
        Me.curBTVSeED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curBTVSeED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBTVSeED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBTVSeED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBTVSeED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBTVSeED.Name = "curBTVSeED"
        Me.curBTVSeED.NullByDisabled = True
        Me.curBTVSeED.NumericFormat = "n0"
        Me.curBTVSeED.Precision = 0
        Me.curBTVSeED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBTVSeED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBTVSeED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeED.Properties.Appearance.Options.UseBackColor = True
        Me.curBTVSeED.Properties.Appearance.Options.UseFont = True
        Me.curBTVSeED.Properties.Appearance.Options.UseForeColor = True
        Me.curBTVSeED.Properties.Appearance.Options.UseTextOptions = True
        Me.curBTVSeED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBTVSeED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBTVSeED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBTVSeED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBTVSeED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBTVSeED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBTVSeED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBTVSeED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeED.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBTVSeED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBTVSeED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBTVSeED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBTVSeED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBTVSeED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBTVSeED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBTVSeED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBTVSeED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBTVSeED.Properties.AutoHeight = False
        Me.curBTVSeED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBTVSeED.Properties.DisplayFormat.FormatString = "c2"
        Me.curBTVSeED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBTVSeED.Properties.EditFormat.FormatString = "c2"
        Me.curBTVSeED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBTVSeED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBTVSeED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBTVSeED.Properties.ReadOnly = True
        Me.curBTVSeED.Round1000 = False
        Me.curBTVSeED.ShowErrorMsg = True
        Me.curBTVSeED.ShowZeroValue = False
        Me.curBTVSeED.Size = New System.Drawing.Size(80, 25)
        Me.curBTVSeED.TabIndex = 9
        Me.curBTVSeED.TabStop = False
        '
        'cmbCalc_BTR_ST
        '
        Me.cmbCalc_BTR_ST.Enabled = False
        Me.cmbCalc_BTR_ST.Fehlermeldung = Nothing
        Me.cmbCalc_BTR_ST.IsError = False
        Me.cmbCalc_BTR_ST.IsPflichtfeld = False
        Me.cmbCalc_BTR_ST.IsReadOnly = False
        Me.cmbCalc_BTR_ST.Location = New System.Drawing.Point(700, 47)
        Me.cmbCalc_BTR_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalc_BTR_ST.Name = "cmbCalc_BTR_ST"
        Me.cmbCalc_BTR_ST.OnlyListentries = True
        Me.cmbCalc_BTR_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_ST.Properties.Appearance.Options.UseFont = True
        Me.cmbCalc_BTR_ST.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalc_BTR_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalc_BTR_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalc_BTR_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalc_BTR_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalc_BTR_ST.Properties.AutoHeight = False
        Me.cmbCalc_BTR_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalc_BTR_ST.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbCalc_BTR_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalc_BTR_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalc_BTR_ST.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCalc_BTR_ST.ShowErrorMsg = True
        Me.cmbCalc_BTR_ST.Size = New System.Drawing.Size(100, 25)
        Me.cmbCalc_BTR_ST.TabIndex = 6
        Me.cmbCalc_BTR_ST.Tag = "Save"
        '
        'lblBruchteilrabatt
        '
        Me.lblBruchteilrabatt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruchteilrabatt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruchteilrabatt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruchteilrabatt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBruchteilrabatt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruchteilrabatt.Location = New System.Drawing.Point(12, 116)
        Me.lblBruchteilrabatt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruchteilrabatt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruchteilrabatt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblBruchteilrabatt.Name = "lblBruchteilrabatt"
        Me.lblBruchteilrabatt.Size = New System.Drawing.Size(101, 14)
        Me.lblBruchteilrabatt.TabIndex = 12
        Me.lblBruchteilrabatt.Text = "Bruchteil-Rabatt"
        '
        'cmbCalc_BTR_LW
        '
        Me.cmbCalc_BTR_LW.Enabled = False
        Me.cmbCalc_BTR_LW.Fehlermeldung = Nothing
        Me.cmbCalc_BTR_LW.IsError = False
        Me.cmbCalc_BTR_LW.IsPflichtfeld = False
        Me.cmbCalc_BTR_LW.IsReadOnly = False
        Me.cmbCalc_BTR_LW.Location = New System.Drawing.Point(580, 47)
        Me.cmbCalc_BTR_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalc_BTR_LW.Name = "cmbCalc_BTR_LW"
        Me.cmbCalc_BTR_LW.OnlyListentries = True
        Me.cmbCalc_BTR_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_LW.Properties.Appearance.Options.UseFont = True
        Me.cmbCalc_BTR_LW.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalc_BTR_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalc_BTR_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalc_BTR_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalc_BTR_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalc_BTR_LW.Properties.AutoHeight = False
        Me.cmbCalc_BTR_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalc_BTR_LW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbCalc_BTR_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalc_BTR_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalc_BTR_LW.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCalc_BTR_LW.ShowErrorMsg = True
        Me.cmbCalc_BTR_LW.Size = New System.Drawing.Size(100, 25)
        Me.cmbCalc_BTR_LW.TabIndex = 4
        Me.cmbCalc_BTR_LW.Tag = "Save"
        '
        'cmbCalc_BTR_ED
        '
        Me.cmbCalc_BTR_ED.Enabled = False
        Me.cmbCalc_BTR_ED.Fehlermeldung = Nothing
        Me.cmbCalc_BTR_ED.IsError = False
        Me.cmbCalc_BTR_ED.IsPflichtfeld = False
        Me.cmbCalc_BTR_ED.IsReadOnly = False
        Me.cmbCalc_BTR_ED.Location = New System.Drawing.Point(460, 47)
        Me.cmbCalc_BTR_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalc_BTR_ED.Name = "cmbCalc_BTR_ED"
        Me.cmbCalc_BTR_ED.OnlyListentries = True
        Me.cmbCalc_BTR_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_ED.Properties.Appearance.Options.UseFont = True
        Me.cmbCalc_BTR_ED.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalc_BTR_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalc_BTR_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalc_BTR_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalc_BTR_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalc_BTR_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalc_BTR_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalc_BTR_ED.Properties.AutoHeight = False
        Me.cmbCalc_BTR_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalc_BTR_ED.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbCalc_BTR_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalc_BTR_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalc_BTR_ED.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCalc_BTR_ED.ShowErrorMsg = True
        Me.cmbCalc_BTR_ED.Size = New System.Drawing.Size(100, 25)
        Me.cmbCalc_BTR_ED.TabIndex = 2
        Me.cmbCalc_BTR_ED.Tag = "Save"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(700, 27)
        Me.LabelControl10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(15, 14)
        Me.LabelControl10.TabIndex = 5
        Me.LabelControl10.Text = "ST"
        Me.LabelControl10.ToolTip = "Sturm/Hagel"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(580, 27)
        Me.LabelControl13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl13.TabIndex = 3
        Me.LabelControl13.Text = "LW"
        Me.LabelControl13.ToolTip = "Leitungswasser"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(460, 27)
        Me.LabelControl14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(17, 14)
        Me.LabelControl14.TabIndex = 1
        Me.LabelControl14.Text = "ED"
        Me.LabelControl14.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'unitCalc_BTR_ST
        '
        Me.unitCalc_BTR_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_BTR_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_BTR_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_BTR_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_BTR_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_BTR_ST.Location = New System.Drawing.Point(764, 116)
        Me.unitCalc_BTR_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_BTR_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_BTR_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_BTR_ST.Name = "unitCalc_BTR_ST"
        Me.unitCalc_BTR_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_BTR_ST.TabIndex = 18
        Me.unitCalc_BTR_ST.Text = "%"
        '
        'perCalc_BTR_ST
        '
        Me.perCalc_BTR_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BTR_ST.EditValue = ""
        Me.perCalc_BTR_ST.Fehlermeldung = Nothing
        Me.perCalc_BTR_ST.HideValueByDisabling = False
        Me.perCalc_BTR_ST.IsError = False
        Me.perCalc_BTR_ST.IsPflichtfeld = False
        Me.perCalc_BTR_ST.IsReadOnly = True
        Me.perCalc_BTR_ST.KillValueByDisabling = True
        Me.perCalc_BTR_ST.Location = New System.Drawing.Point(700, 111)
        Me.perCalc_BTR_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_BTR_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_BTR_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BTR_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_BTR_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_BTR_ST.Name = "perCalc_BTR_ST"
        Me.perCalc_BTR_ST.NullByDisabled = True
        Me.perCalc_BTR_ST.NumericFormat = "n1"
        Me.perCalc_BTR_ST.Precision = 1
        Me.perCalc_BTR_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_BTR_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_BTR_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BTR_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BTR_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_BTR_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_BTR_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_BTR_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_BTR_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BTR_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BTR_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BTR_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BTR_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_BTR_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_BTR_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_BTR_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_BTR_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BTR_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BTR_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BTR_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_BTR_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_BTR_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BTR_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BTR_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BTR_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_BTR_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_BTR_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_BTR_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_BTR_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BTR_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BTR_ST.Properties.AutoHeight = False
        Me.perCalc_BTR_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_BTR_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_BTR_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_BTR_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_BTR_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_BTR_ST.Properties.ReadOnly = True
        Me.perCalc_BTR_ST.Round1000 = False
        Me.perCalc_BTR_ST.ShowErrorMsg = True
        Me.perCalc_BTR_ST.ShowZeroValue = False
        Me.perCalc_BTR_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_BTR_ST.TabIndex = 17
        Me.perCalc_BTR_ST.TabStop = False
        '
        'unitCalc_BTR_LW
        '
        Me.unitCalc_BTR_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_BTR_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_BTR_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_BTR_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_BTR_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_BTR_LW.Location = New System.Drawing.Point(644, 116)
        Me.unitCalc_BTR_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_BTR_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_BTR_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_BTR_LW.Name = "unitCalc_BTR_LW"
        Me.unitCalc_BTR_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_BTR_LW.TabIndex = 16
        Me.unitCalc_BTR_LW.Text = "%"
        '
        'perCalc_BTR_LW
        '
        Me.perCalc_BTR_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BTR_LW.EditValue = ""
        Me.perCalc_BTR_LW.Fehlermeldung = Nothing
        Me.perCalc_BTR_LW.HideValueByDisabling = False
        Me.perCalc_BTR_LW.IsError = False
        Me.perCalc_BTR_LW.IsPflichtfeld = False
        Me.perCalc_BTR_LW.IsReadOnly = True
        Me.perCalc_BTR_LW.KillValueByDisabling = True
        Me.perCalc_BTR_LW.Location = New System.Drawing.Point(580, 111)
        Me.perCalc_BTR_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_BTR_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_BTR_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BTR_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_BTR_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_BTR_LW.Name = "perCalc_BTR_LW"
        Me.perCalc_BTR_LW.NullByDisabled = True
        Me.perCalc_BTR_LW.NumericFormat = "n1"
        Me.perCalc_BTR_LW.Precision = 1
        Me.perCalc_BTR_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_BTR_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_BTR_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BTR_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BTR_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_BTR_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_BTR_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_BTR_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_BTR_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BTR_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BTR_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BTR_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BTR_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_BTR_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_BTR_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_BTR_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_BTR_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BTR_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BTR_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BTR_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_BTR_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_BTR_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BTR_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BTR_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BTR_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_BTR_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_BTR_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_BTR_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_BTR_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BTR_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BTR_LW.Properties.AutoHeight = False
        Me.perCalc_BTR_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_BTR_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_BTR_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_BTR_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_BTR_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_BTR_LW.Properties.ReadOnly = True
        Me.perCalc_BTR_LW.Round1000 = False
        Me.perCalc_BTR_LW.ShowErrorMsg = True
        Me.perCalc_BTR_LW.ShowZeroValue = False
        Me.perCalc_BTR_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_BTR_LW.TabIndex = 15
        Me.perCalc_BTR_LW.TabStop = False
        '
        'unitCalc_BTR_ED
        '
        Me.unitCalc_BTR_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_BTR_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_BTR_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_BTR_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_BTR_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_BTR_ED.Location = New System.Drawing.Point(524, 116)
        Me.unitCalc_BTR_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_BTR_ED.LookAndFeel.UseDefaultLookAndFeel = False
    End Sub
End Class

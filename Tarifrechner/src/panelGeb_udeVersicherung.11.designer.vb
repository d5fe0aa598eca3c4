Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        
        '
        'cmbCalcSB_ST
        '
        Me.cmbCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalcSB_ST.Name = "cmbCalcSB_ST"
        Me.cmbCalcSB_ST.OnlyListentries = True
        Me.cmbCalcSB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.Appearance.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_ST.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbCalcSB_ST.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_ST.Properties.AutoHeight = False
        Me.cmbCalcSB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalcSB_ST.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCalcSB_ST.Properties.Items.AddRange(New Object() {"kein", "500 €", "1.000 €", "1.500 €", "2.500 €"})
        Me.cmbCalcSB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalcSB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalcSB_ST.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCalcSB_ST.ShowErrorMsg = True
        Me.cmbCalcSB_ST.Size = New System.Drawing.Size(100, 25)
        Me.cmbCalcSB_ST.TabIndex = 4
        Me.cmbCalcSB_ST.Tag = "Save"
        '
        'cmbCalcSB_LW
        '
        Me.cmbCalcSB_LW.EditValue = "kein"
        Me.cmbCalcSB_LW.Enabled = False
        Me.cmbCalcSB_LW.Fehlermeldung = Nothing
        Me.cmbCalcSB_LW.IsError = False
        Me.cmbCalcSB_LW.IsPflichtfeld = False
        Me.cmbCalcSB_LW.IsReadOnly = False
        Me.cmbCalcSB_LW.Location = New System.Drawing.Point(460, 47)
        Me.cmbCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalcSB_LW.Name = "cmbCalcSB_LW"
        Me.cmbCalcSB_LW.OnlyListentries = True
        Me.cmbCalcSB_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.Appearance.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_LW.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbCalcSB_LW.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_LW.Properties.AutoHeight = False
        Me.cmbCalcSB_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalcSB_LW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCalcSB_LW.Properties.Items.AddRange(New Object() {"kein", "500 €", "1.000 €", "1.500 €", "2.500 €"})
        Me.cmbCalcSB_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalcSB_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalcSB_LW.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCalcSB_LW.ShowErrorMsg = True
        Me.cmbCalcSB_LW.Size = New System.Drawing.Size(100, 25)
        Me.cmbCalcSB_LW.TabIndex = 2
        Me.cmbCalcSB_LW.Tag = "Save"
        '
        'unitCalcSB_ST
        '
        Me.unitCalcSB_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalcSB_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalcSB_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalcSB_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalcSB_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalcSB_ST.Location = New System.Drawing.Point(644, 84)
        Me.unitCalcSB_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalcSB_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalcSB_ST.Name = "unitCalcSB_ST"
        Me.unitCalcSB_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalcSB_ST.TabIndex = 9
        Me.unitCalcSB_ST.Text = "%"
        '
        'perCalcSB_ST
        '
        Me.perCalcSB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_ST.EditValue = ""
        Me.perCalcSB_ST.Fehlermeldung = Nothing
        Me.perCalcSB_ST.HideValueByDisabling = False
        Me.perCalcSB_ST.IsError = False
        Me.perCalcSB_ST.IsPflichtfeld = False
        Me.perCalcSB_ST.IsReadOnly = True
        Me.perCalcSB_ST.KillValueByDisabling = True
        Me.perCalcSB_ST.Location = New System.Drawing.Point(580, 79)
        Me.perCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalcSB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalcSB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalcSB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalcSB_ST.Name = "perCalcSB_ST"
        Me.perCalcSB_ST.NullByDisabled = True
        Me.perCalcSB_ST.NumericFormat = "n0"
        Me.perCalcSB_ST.Precision = 0
        Me.perCalcSB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalcSB_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalcSB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalcSB_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalcSB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalcSB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalcSB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_ST.Properties.AutoHeight = False
        Me.perCalcSB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalcSB_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalcSB_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalcSB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalcSB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalcSB_ST.Properties.ReadOnly = True
        Me.perCalcSB_ST.Round1000 = False
        Me.perCalcSB_ST.ShowErrorMsg = True
        Me.perCalcSB_ST.ShowZeroValue = False
        Me.perCalcSB_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalcSB_ST.TabIndex = 8
        Me.perCalcSB_ST.TabStop = False
        '
        'unitCalcSB_LW
        '
        Me.unitCalcSB_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalcSB_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalcSB_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalcSB_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalcSB_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalcSB_LW.Location = New System.Drawing.Point(524, 84)
        Me.unitCalcSB_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalcSB_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalcSB_LW.Name = "unitCalcSB_LW"
        Me.unitCalcSB_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalcSB_LW.TabIndex = 7
        Me.unitCalcSB_LW.Text = "%"
        '
        'perCalcSB_LW
        '
        Me.perCalcSB_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_LW.EditValue = ""
        Me.perCalcSB_LW.Fehlermeldung = Nothing
        Me.perCalcSB_LW.HideValueByDisabling = False
        Me.perCalcSB_LW.IsError = False
        Me.perCalcSB_LW.IsPflichtfeld = False
        Me.perCalcSB_LW.IsReadOnly = True
        Me.perCalcSB_LW.KillValueByDisabling = True
        Me.perCalcSB_LW.Location = New System.Drawing.Point(460, 79)
        Me.perCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalcSB_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalcSB_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalcSB_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalcSB_LW.Name = "perCalcSB_LW"
        Me.perCalcSB_LW.NullByDisabled = True
        Me.perCalcSB_LW.NumericFormat = "n0"
        Me.perCalcSB_LW.Precision = 0
        Me.perCalcSB_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalcSB_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalcSB_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalcSB_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalcSB_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalcSB_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalcSB_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_LW.Properties.AutoHeight = False
        Me.perCalcSB_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalcSB_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalcSB_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalcSB_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalcSB_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalcSB_LW.Properties.ReadOnly = True
        Me.perCalcSB_LW.Round1000 = False
        Me.perCalcSB_LW.ShowErrorMsg = True
        Me.perCalcSB_LW.ShowZeroValue = False
        Me.perCalcSB_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalcSB_LW.TabIndex = 6
        Me.perCalcSB_LW.TabStop = False
        '
        'lblCalcSelbstbehalt
        '
        Me.lblCalcSelbstbehalt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSelbstbehalt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSelbstbehalt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSelbstbehalt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSelbstbehalt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalcSelbstbehalt.Location = New System.Drawing.Point(12, 52)
        Me.lblCalcSelbstbehalt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSelbstbehalt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSelbstbehalt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSelbstbehalt.Name = "lblCalcSelbstbehalt"
        Me.lblCalcSelbstbehalt.Size = New System.Drawing.Size(79, 14)
        Me.lblCalcSelbstbehalt.TabIndex = 0
        Me.lblCalcSelbstbehalt.Text = "Selbstbehalt"
        '
        'lblCalcSB_ST
        '
        Me.lblCalcSB_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSB_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSB_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSB_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSB_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalcSB_ST.Location = New System.Drawing.Point(580, 27)
        Me.lblCalcSB_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSB_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSB_ST.Name = "lblCalcSB_ST"
        Me.lblCalcSB_ST.Size = New System.Drawing.Size(15, 14)
        Me.lblCalcSB_ST.TabIndex = 3
        Me.lblCalcSB_ST.Text = "ST"
        Me.lblCalcSB_ST.ToolTip = "Sturm"
        Me.lblCalcSB_ST.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'lblCalcSB_LW
        '
        Me.lblCalcSB_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSB_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSB_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSB_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSB_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalcSB_LW.Location = New System.Drawing.Point(460, 27)
        Me.lblCalcSB_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSB_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSB_LW.Name = "lblCalcSB_LW"
        Me.lblCalcSB_LW.Size = New System.Drawing.Size(20, 14)
        Me.lblCalcSB_LW.TabIndex = 1
        Me.lblCalcSB_LW.Text = "LW"
        Me.lblCalcSB_LW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.lblCalcSB_LW.ToolTipTitle = "Leitungswasser"
        '
        'panelGebäudeVersicherung
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp02VSeSilo)
        Me.Controls.Add(Me.grp02VSe)
        Me.Controls.Add(Me.grp04ZusGefahren)
        Me.Controls.Add(Me.grp03BS)
        Me.Controls.Add(Me.grp05cBesGefahrenFeuer)
        Me.Controls.Add(Me.grp05bBesGefahrenFeuer)
        Me.Controls.Add(Me.grp05BesGefahren)
        Me.Controls.Add(Me.grp08Beitragsermittlung)
        Me.Controls.Add(Me.grp01FeuerRohbau)
        Me.Controls.Add(Me.grp07BesEinschlüsse)
        Me.Controls.Add(Me.grp06Selbstbehalt)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "panelGebäudeVersicherung"
        Me.Size = New System.Drawing.Size(915, 2058)
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02VSeSilo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02VSeSilo.ResumeLayout(False)
        Me.grp02VSeSilo.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02VSe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02VSe.ResumeLayout(False)
        Me.grp02VSe.PerformLayout()
        CType(Me.info03Unterversicherungsverzicht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbErmittlungVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc_GG_VSU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoBetriebsunterbrechung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBetriebsunterbrechung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc_GG_VSU3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04ZusGefahren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04ZusGefahren.ResumeLayout(False)
        Me.grp04ZusGefahren.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_Elementar_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_Fahrzeuganprall_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Opt3_Elementar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_Unruhen_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Opt2_Fahrzeuganprall.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Opt1_Unruhen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03BS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03BS.ResumeLayout(False)
        Me.grp03BS.PerformLayout()
        CType(Me.perCalc_Abw_GS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ABS_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ABS_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ABS_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05cBesGefahrenFeuer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05cBesGefahrenFeuer.ResumeLayout(False)
        Me.grp05cBesGefahrenFeuer.PerformLayout()
        CType(Me.optBetriebUmgebung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05bBesGefahrenFeuer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05bBesGefahrenFeuer.ResumeLayout(False)
        Me.grp05bBesGefahrenFeuer.PerformLayout()
        CType(Me.optBetriebInnerhalb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoFeuerBetrieb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05BesGefahren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05BesGefahren.ResumeLayout(False)
        Me.grp05BesGefahren.PerformLayout()
        CType(Me.perCalc_Zuschlag5_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag5_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optCalcGefahren_Zuschlag6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optCalcGefahren_Zuschlag2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optCalcGefahren_Zuschlag5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optCalcGefahren_Zuschlag1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag1_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalcGefahren_Zuschlag6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag4_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag4_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag6_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag4_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag5_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag2_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag1_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp08Beitragsermittlung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp08Beitragsermittlung.ResumeLayout(False)
        Me.grp08Beitragsermittlung.PerformLayout()
        CType(Me.curNB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNB_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perRZ_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perRZ_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perRZ_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSN_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSN_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSN_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01FeuerRohbau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01FeuerRohbau.ResumeLayout(False)
        Me.grp01FeuerRohbau.PerformLayout()
        CType(Me.info01FeuerRohbau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAnschlussdeckungOhne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAnschlussdeckungMit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBauträger.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmFertigstellung.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmFertigstellung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp07BesEinschlüsse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp07BesEinschlüsse.ResumeLayout(False)
        Me.grp07BesEinschlüsse.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc344_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc343_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp06Selbstbehalt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp06Selbstbehalt.ResumeLayout(False)
        Me.grp06Selbstbehalt.PerformLayout()
        CType(Me.info06Selbstbehalt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCalcSB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCalcSB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalcSB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalcSB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

  End Class

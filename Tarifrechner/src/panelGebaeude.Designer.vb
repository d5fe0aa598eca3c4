Partial Class panelGebäudeGlas 
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeGlas))
        '
        'grp06Selbstbehalt
        '
        Me.grp06Selbstbehalt.Controls.Add(Me.lblGlasSB)
        Me.grp06Selbstbehalt.Controls.Add(Me.lblGlasSelbstbehalt)
        Me.grp06Selbstbehalt.FireScrollEventOnMouseWheel = True
        Me.grp06Selbstbehalt.Label = "Selbstbehaltsvariante (gem. Ziffer 6.5)"
        Me.grp06Selbstbehalt.Location = New System.Drawing.Point(0, 805)
        Me.grp06Selbstbehalt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp06Selbstbehalt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp06Selbstbehalt.Margin = New System.Windows.Forms.Padding(5)
        Me.grp06Selbstbehalt.Name = "grp06Selbstbehalt"
        Me.grp06Selbstbehalt.Padding = New System.Windows.Forms.Padding(5)
        Me.grp06Selbstbehalt.Size = New System.Drawing.Size(910, 97)
        Me.grp06Selbstbehalt.TabIndex = 5
        '
        'lblGlasSBBetrag
        '
        Me.lblGlasSBBetrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasSBBetrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasSBBetrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasSBBetrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasSBBetrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasSBBetrag.Location = New System.Drawing.Point(793, 37)
        Me.lblGlasSBBetrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasSBBetrag.LookAndFeel.UseDefaultLookAndFeel = false
        Me.lblGlasSBBetrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasSBBetrag.Name = "lblGlasSBBetrag"
        Me.lblGlasSBBetrag.Size = New System.Drawing.Size(103, 14)
        Me.lblGlasSBBetrag.TabIndex = 5
        Me.lblGlasSBBetrag.Text = "Nachlass-Betrag"
        '
        'GenLabelEUR35
        '
        Me.GenLabelEUR35.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR35.Location = New System.Drawing.Point(877, 62)
        Me.GenLabelEUR35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR35.LookAndFeel.UseDefaultLookAndFeel = false
        Me.GenLabelEUR35.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR35.Name = "GenLabelEUR35"
        Me.GenLabelEUR35.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR35.TabIndex = 63
        Me.GenLabelEUR35.Text = "€"
        '
        'perGlasSB
        '
        Me.perGlasSB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perGlasSB.EditValue = ""
        Me.perGlasSB.Fehlermeldung = Nothing
        Me.perGlasSB.HideValueByDisabling = false
        Me.perGlasSB.IsError = false
        Me.perGlasSB.IsPflichtfeld = false
        Me.perGlasSB.IsReadOnly = true
        Me.perGlasSB.KillValueByDisabling = true
        Me.perGlasSB.Location = New System.Drawing.Point(550, 57)
        Me.perGlasSB.Margin = New System.Windows.Forms.Padding(4)
        Me.perGlasSB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perGlasSB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perGlasSB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perGlasSB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perGlasSB.Name = "perGlasSB"
        Me.perGlasSB.NullByDisabled = true
        Me.perGlasSB.NumericFormat = "n0"
        Me.perGlasSB.Precision = 0
        Me.perGlasSB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perGlasSB.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perGlasSB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perGlasSB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perGlasSB.Properties.Appearance.Options.UseBackColor = true
        Me.perGlasSB.Properties.Appearance.Options.UseFont = true
        Me.perGlasSB.Properties.Appearance.Options.UseForeColor = true
        Me.perGlasSB.Properties.Appearance.Options.UseTextOptions = true
        Me.perGlasSB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perGlasSB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perGlasSB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perGlasSB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perGlasSB.Properties.AppearanceDisabled.Options.UseBackColor = true
        Me.perGlasSB.Properties.AppearanceDisabled.Options.UseFont = true
        Me.perGlasSB.Properties.AppearanceDisabled.Options.UseForeColor = true
        Me.perGlasSB.Properties.AppearanceDisabled.Options.UseTextOptions = true
        Me.perGlasSB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perGlasSB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perGlasSB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perGlasSB.Properties.AppearanceFocused.Options.UseFont = true
        Me.perGlasSB.Properties.AppearanceFocused.Options.UseForeColor = true
        Me.perGlasSB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perGlasSB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perGlasSB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perGlasSB.Properties.AppearanceReadOnly.Options.UseBackColor = true
        Me.perGlasSB.Properties.AppearanceReadOnly.Options.UseFont = true
        Me.perGlasSB.Properties.AppearanceReadOnly.Options.UseForeColor = true
        Me.perGlasSB.Properties.AppearanceReadOnly.Options.UseTextOptions = true
        Me.perGlasSB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perGlasSB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perGlasSB.Properties.AutoHeight = false
        Me.perGlasSB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perGlasSB.Properties.DisplayFormat.FormatString = "n2"
        Me.perGlasSB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perGlasSB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perGlasSB.Properties.LookAndFeel.UseDefaultLookAndFeel = false
        Me.perGlasSB.Properties.ReadOnly = true
        Me.perGlasSB.Round1000 = False
        Me.perGlasSB.ShowErrorMsg = True
        Me.perGlasSB.ShowZeroValue = False
        Me.perGlasSB.Size = New System.Drawing.Size(80, 25)
        Me.perGlasSB.TabIndex = 3
        Me.perGlasSB.TabStop = False
        '
        'cmbGlasSB
        '
        Me.cmbGlasSB.EditValue = "kein"
        Me.cmbGlasSB.Fehlermeldung = Nothing
        Me.cmbGlasSB.IsError = false
        Me.cmbGlasSB.IsPflichtfeld = false
        Me.cmbGlasSB.IsReadOnly = false
        Me.cmbGlasSB.Location = New System.Drawing.Point(217, 57)
        Me.cmbGlasSB.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbGlasSB.Name = "cmbGlasSB"
        Me.cmbGlasSB.OnlyListentries = True
        Me.cmbGlasSB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGlasSB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbGlasSB.Properties.Appearance.Options.UseFont = true
        Me.cmbGlasSB.Properties.Appearance.Options.UseForeColor = true
        Me.cmbGlasSB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbGlasSB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGlasSB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbGlasSB.Properties.AppearanceDisabled.Options.UseBackColor = true
        Me.cmbGlasSB.Properties.AppearanceDisabled.Options.UseFont = true
        Me.cmbGlasSB.Properties.AppearanceDisabled.Options.UseForeColor = true
        Me.cmbGlasSB.Properties.AppearanceDisabled.Options.UseTextOptions = true
        Me.cmbGlasSB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGlasSB.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGlasSB.Properties.AppearanceDropDown.Options.UseFont = true
        Me.cmbGlasSB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGlasSB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbGlasSB.Properties.AppearanceFocused.Options.UseFont = true
        Me.cmbGlasSB.Properties.AppearanceFocused.Options.UseForeColor = true
        Me.cmbGlasSB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbGlasSB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGlasSB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbGlasSB.Properties.AppearanceReadOnly.Options.UseBackColor = true
        Me.cmbGlasSB.Properties.AppearanceReadOnly.Options.UseFont = true
        Me.cmbGlasSB.Properties.AppearanceReadOnly.Options.UseForeColor = true
        Me.cmbGlasSB.Properties.AppearanceReadOnly.Options.UseTextOptions = true
        Me.cmbGlasSB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGlasSB.Properties.AutoHeight = false
        Me.cmbGlasSB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbGlasSB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGlasSB.Properties.Items.AddRange(New Object() {"kein", "250 €", "500 €", "1.000 €"})
        Me.cmbGlasSB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbGlasSB.Properties.LookAndFeel.UseDefaultLookAndFeel = false
        Me.cmbGlasSB.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGlasSB.ShowErrorMsg = True
        Me.cmbGlasSB.Size = New System.Drawing.Size(120, 25)
        Me.cmbGlasSB.TabIndex = 1
        Me.cmbGlasSB.Tag = "Save"
        '
        'curGlasSBBetrag
        '
        Me.curGlasSBBetrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSBBetrag.EditValue = ""
        Me.curGlasSBBetrag.Fehlermeldung = Nothing
        Me.curGlasSBBetrag.HideValueByDisabling = false
        Me.curGlasSBBetrag.IsError = false
        Me.curGlasSBBetrag.IsPflichtfeld = false
        Me.curGlasSBBetrag.IsReadOnly = true
        Me.curGlasSBBetrag.KillValueByDisabling = true
        Me.curGlasSBBetrag.Location = New System.Drawing.Point(793, 57)
        Me.curGlasSBBetrag.Margin = New System.Windows.Forms.Padding(4)
        Me.curGlasSBBetrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curGlasSBBetrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSBBetrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGlasSBBetrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curGlasSBBetrag.Name = "curGlasSBBetrag"
        Me.curGlasSBBetrag.NullByDisabled = true
        Me.curGlasSBBetrag.NumericFormat = "n2"
        Me.curGlasSBBetrag.Precision = 2
        Me.curGlasSBBetrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGlasSBBetrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curGlasSBBetrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSBBetrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGlasSBBetrag.Properties.Appearance.Options.UseBackColor = true
        Me.curGlasSBBetrag.Properties.Appearance.Options.UseFont = true
        Me.curGlasSBBetrag.Properties.Appearance.Options.UseForeColor = true
        Me.curGlasSBBetrag.Properties.Appearance.Options.UseTextOptions = true
        Me.curGlasSBBetrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.Options.UseBackColor = true
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.Options.UseFont = true
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.Options.UseForeColor = true
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.Options.UseTextOptions = true
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSBBetrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSBBetrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGlasSBBetrag.Properties.AppearanceFocused.Options.UseFont = true
        Me.curGlasSBBetrag.Properties.AppearanceFocused.Options.UseForeColor = true
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.Options.UseBackColor = true
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.Options.UseFont = true
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.Options.UseForeColor = true
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.Options.UseTextOptions = true
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSBBetrag.Properties.AutoHeight = false
        Me.curGlasSBBetrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curGlasSBBetrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curGlasSBBetrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGlasSBBetrag.Properties.EditFormat.FormatString = "c2"
        Me.curGlasSBBetrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGlasSBBetrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGlasSBBetrag.Properties.LookAndFeel.UseDefaultLookAndFeel = false
        Me.curGlasSBBetrag.Properties.ReadOnly = true
        Me.curGlasSBBetrag.Round1000 = False
        Me.curGlasSBBetrag.ShowErrorMsg = True
        Me.curGlasSBBetrag.ShowZeroValue = False
        Me.curGlasSBBetrag.Size = New System.Drawing.Size(80, 25)
        Me.curGlasSBBetrag.TabIndex = 6
        Me.curGlasSBBetrag.TabStop = False
        '
        'unitGlasSB
        '
        Me.unitGlasSB.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitGlasSB.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitGlasSB.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitGlasSB.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitGlasSB.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitGlasSB.Location = New System.Drawing.Point(634, 62)
        Me.unitGlasSB.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitGlasSB.LookAndFeel.UseDefaultLookAndFeel = false
        Me.unitGlasSB.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitGlasSB.Name = "unitGlasSB"
        Me.unitGlasSB.Size = New System.Drawing.Size(13, 14)
        Me.unitGlasSB.TabIndex = 4
        Me.unitGlasSB.Text = "%"
        '
        'lblGlasSB
        '
        Me.lblGlasSB.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasSB.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasSB.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasSB.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasSB.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasSB.Location = New System.Drawing.Point(550, 37)
        Me.lblGlasSB.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasSB.LookAndFeel.UseDefaultLookAndFeel = false
        Me.lblGlasSB.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasSB.Name = "lblGlasSB"
        Me.lblGlasSB.Size = New System.Drawing.Size(69, 14)
        Me.lblGlasSB.TabIndex = 2
        Me.lblGlasSB.Text = "Nachlass"
        '
        'lblGlasSelbstbehalt
        '
        Me.lblGlasSelbstbehalt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasSelbstbehalt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasSelbstbehalt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasSelbstbehalt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasSelbstbehalt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasSelbstbehalt.Location = New System.Drawing.Point(12, 62)
        Me.lblGlasSelbstbehalt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasSelbstbehalt.LookAndFeel.UseDefaultLookAndFeel = false
        Me.lblGlasSelbstbehalt.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasSelbstbehalt.Name = "lblGlasSelbstbehalt"
        Me.lblGlasSelbstbehalt.Size = New System.Drawing.Size(183, 14)
        Me.lblGlasSelbstbehalt.TabIndex = 0
        Me.lblGlasSelbstbehalt.Text = "Selbstbehalt je Schaden"
        '
        'grp05Werbeanlagen
        '
        Me.grp05Werbeanlagen.AktivesPanel = false
        Me.grp05Werbeanlagen.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp05Werbeanlagen.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp05Werbeanlagen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05Werbeanlagen.Appearance.Options.UseBackColor = true
        Me.grp05Werbeanlagen.Appearance.Options.UseBorderColor = true
        Me.grp05Werbeanlagen.Appearance.Options.UseFont = true
        Me.grp05Werbeanlagen.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05Werbeanlagen.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp05Werbeanlagen.AppearanceCaption.Options.UseFont = true
        Me.grp05Werbeanlagen.AppearanceCaption.Options.UseForeColor = true
        Me.grp05Werbeanlagen.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05Werbeanlagen.Controls.Add(Me.infoGlasWerbeanlagen)
        Me.grp05Werbeanlagen.Controls.Add(Me.GenLabelEUR33)
        Me.grp05Werbeanlagen.Controls.Add(Me.GenLabelEUR34)
        Me.grp05Werbeanlagen.Controls.Add(Me.GenLabelEUR31)
        Me.grp05Werbeanlagen.Controls.Add(Me.GenLabelEUR32)
        Me.grp05Werbeanlagen.Controls.Add(Me.chkGlasWerbeanlagen)
        Me.grp05Werbeanlagen.Controls.Add(Me.bsEinschlussWerbeanlagen)
        Me.grp05Werbeanlagen.Controls.Add(Me.curErhoehungWerbeanlagen)
        Me.grp05Werbeanlagen.Controls.Add(Me.curEinschlussWerbeanlagen)
        Me.grp05Werbeanlagen.Controls.Add(Me.lblGlasSonderkosten)
        Me.grp05Werbeanlagen.Controls.Add(Me.unitEinschlussWerbeanlagen)
        Me.grp05Werbeanlagen.Controls.Add(Me.lblGlasSonderkostenBeitrag)
        Me.grp05Werbeanlagen.Controls.Add(Me.lblErhoehungWerbeanlagen)
        Me.grp05Werbeanlagen.Controls.Add(Me.lblGlasSonderkostenErhoehung)
        Me.grp05Werbeanlagen.Controls.Add(Me.lblEinschlussWerbeanlagenBeitrag)
        Me.grp05Werbeanlagen.Controls.Add(Me.lblEinschlussWerbeanlagen)
        Me.grp05Werbeanlagen.Controls.Add(Me.curGlasSonderkostenBeitrag)
        Me.grp05Werbeanlagen.Controls.Add(Me.unitGlasSonderkosten)
        Me.grp05Werbeanlagen.Controls.Add(Me.bsGlasSonderkosten)
        Me.grp05Werbeanlagen.Controls.Add(Me.curGlasSonderkostenErhoehung)
        Me.grp05Werbeanlagen.Controls.Add(Me.chkGlasSonderkosten)
        Me.grp05Werbeanlagen.FireScrollEventOnMouseWheel = True
        Me.grp05Werbeanlagen.Label = "Werbeanlagen (gem. Ziffer 6.3)"
        Me.grp05Werbeanlagen.Location = New System.Drawing.Point(0, 640)
        Me.grp05Werbeanlagen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05Werbeanlagen.LookAndFeel.UseDefaultLookAndFeel = false
        Me.grp05Werbeanlagen.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05Werbeanlagen.Name = "grp05Werbeanlagen"
        Me.grp05Werbeanlagen.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05Werbeanlagen.Size = New System.Drawing.Size(910, 155)
        Me.grp05Werbeanlagen.TabIndex = 4
        '
        'infoGlasWerbeanlagen
        '
        Me.infoGlasWerbeanlagen.Image = CType(resources.GetObject("infoGlasWerbeanlagen.Image"),System.Drawing.Image)
        Me.infoGlasWerbeanlagen.Location = New System.Drawing.Point(388, 62)
        Me.infoGlasWerbeanlagen.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGlasWerbeanlagen.Name = "infoGlasWerbeanlagen"
        Me.infoGlasWerbeanlagen.Size = New System.Drawing.Size(14, 14)
        Me.infoGlasWerbeanlagen.TabIndex = 467
        Me.infoGlasWerbeanlagen.TabStop = false
        '
        'GenLabelEUR33
        '
        Me.GenLabelEUR33.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR33.Location = New System.Drawing.Point(877, 62)
        Me.GenLabelEUR33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR33.LookAndFeel.UseDefaultLookAndFeel = false
        Me.GenLabelEUR33.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR33.Name = "GenLabelEUR33"
        Me.GenLabelEUR33.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR33.TabIndex = 61
        Me.GenLabelEUR33.Text = "€"
        '
        'GenLabelEUR34
        '
        Me.GenLabelEUR34.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR34.Location = New System.Drawing.Point(877, 120)
        Me.GenLabelEUR34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR34.LookAndFeel.UseDefaultLookAndFeel = false
        Me.GenLabelEUR34.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR34.Name = "GenLabelEUR34"
        Me.GenLabelEUR34.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR34.TabIndex = 62
        Me.GenLabelEUR34.Text = "€"
        '
        'GenLabelEUR31
        '
        Me.GenLabelEUR31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR31.Location = New System.Drawing.Point(634, 62)
        Me.GenLabelEUR31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR31.LookAndFeel.UseDefaultLookAndFeel = false
        Me.GenLabelEUR31.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR31.Name = "GenLabelEUR31"
        Me.GenLabelEUR31.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR31.TabIndex = 59
        Me.GenLabelEUR31.Text = "€"
        '
        'GenLabelEUR32
        '
        Me.GenLabelEUR32.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR32.Location = New System.Drawing.Point(634, 120)
        Me.GenLabelEUR32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR32.LookAndFeel.UseDefaultLookAndFeel = false
        Me.GenLabelEUR32.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR32.Name = "GenLabelEUR32"
        Me.GenLabelEUR32.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR32.TabIndex = 60
        Me.GenLabelEUR32.Text = "€"
        '
        'chkGlasWerbeanlagen
        '
        Me.chkGlasWerbeanlagen.Fehlermeldung = Nothing
        Me.chkGlasWerbeanlagen.IsError = false
        Me.chkGlasWerbeanlagen.IsPflichtfeld = false
        Me.chkGlasWerbeanlagen.KillCheckByDisabling = false
        Me.chkGlasWerbeanlagen.Location = New System.Drawing.Point(7, 59)
        Me.chkGlasWerbeanlagen.Margin = New System.Windows.Forms.Padding(4)
        Me.chkGlasWerbeanlagen.Name = "chkGlasWerbeanlagen"
        Me.chkGlasWerbeanlagen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkGlasWerbeanlagen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasWerbeanlagen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGlasWerbeanlagen.Properties.Appearance.Options.UseBackColor = true
        Me.chkGlasWerbeanlagen.Properties.Appearance.Options.UseFont = true
        Me.chkGlasWerbeanlagen.Properties.Appearance.Options.UseForeColor = true
        Me.chkGlasWerbeanlagen.Properties.Appearance.Options.UseTextOptions = true
        Me.chkGlasWerbeanlagen.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.Options.UseFont = true
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.Options.UseForeColor = true
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.Options.UseTextOptions = true
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.Options.UseFont = true
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.Options.UseForeColor = true
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.Options.UseTextOptions = true
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.Options.UseFont = true
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.Options.UseForeColor = true
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.Options.UseTextOptions = true
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasWerbeanlagen.Properties.AutoWidth = true
        Me.chkGlasWerbeanlagen.Properties.Caption = "Leuchtstoffröhrenanlagen, Firmenschilder, Transparente"
        Me.chkGlasWerbeanlagen.Properties.LookAndFeel.UseDefaultLookAndFeel = false
        Me.chkGlasWerbeanlagen.Size = New System.Drawing.Size(377, 19)
        Me.chkGlasWerbeanlagen.TabIndex = 0
        Me.chkGlasWerbeanlagen.Tag = "Save"
        '
        'bsEinschlussWerbeanlagen
        '
        Me.bsEinschlussWerbeanlagen.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschlussWerbeanlagen.EditValue = ""
        Me.bsEinschlussWerbeanlagen.Fehlermeldung = Nothing
        Me.bsEinschlussWerbeanlagen.HideValueByDisabling = false
        Me.bsEinschlussWerbeanlagen.IsError = false
        Me.bsEinschlussWerbeanlagen.IsPflichtfeld = false
        Me.bsEinschlussWerbeanlagen.IsReadOnly = true
        Me.bsEinschlussWerbeanlagen.KillValueByDisabling = true
        Me.bsEinschlussWerbeanlagen.Location = New System.Drawing.Point(675, 57)
        Me.bsEinschlussWerbeanlagen.Margin = New System.Windows.Forms.Padding(4)
        Me.bsEinschlussWerbeanlagen.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsEinschlussWerbeanlagen.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschlussWerbeanlagen.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsEinschlussWerbeanlagen.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsEinschlussWerbeanlagen.Name = "bsEinschlussWerbeanlagen"
        Me.bsEinschlussWerbeanlagen.NullByDisabled = true
        Me.bsEinschlussWerbeanlagen.NumericFormat = "n2"
        Me.bsEinschlussWerbeanlagen.Precision = 2
        Me.bsEinschlussWerbeanlagen.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.Options.UseBackColor = true
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.Options.UseFont = true
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.Options.UseForeColor = true
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.Options.UseTextOptions = true
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseBackColor = true
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseFont = true
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseForeColor = true
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseTextOptions = true
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceFocused.Options.UseFont = true
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceFocused.Options.UseForeColor = true
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseBackColor = true
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseFont = true
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseForeColor = true
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseTextOptions = true
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschlussWerbeanlagen.Properties.AutoHeight = false
        Me.bsEinschlussWerbeanlagen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsEinschlussWerbeanlagen.Properties.DisplayFormat.FormatString = "c2"
        Me.bsEinschlussWerbeanlagen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschlussWerbeanlagen.Properties.EditFormat.FormatString = "c2"
        Me.bsEinschlussWerbeanlagen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschlussWerbeanlagen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsEinschlussWerbeanlagen.Properties.LookAndFeel.UseDefaultLookAndFeel = false
        Me.bsEinschlussWerbeanlagen.Properties.ReadOnly = true
        Me.bsEinschlussWerbeanlagen.Round1000 = False
        Me.bsEinschlussWerbeanlagen.ShowErrorMsg = True
        Me.bsEinschlussWerbeanlagen.ShowZeroValue = False
        Me.bsEinschlussWerbeanlagen.Size = New System.Drawing.Size(80, 25)
        Me.bsEinschlussWerbeanlagen.TabIndex = 6
        Me.bsEinschlussWerbeanlagen.TabStop = false
        '
        'curErhoehungWerbeanlagen
        '
        Me.curErhoehungWerbeanlagen.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehungWerbeanlagen.EditValue = ""
        Me.curErhoehungWerbeanlagen.Enabled = false
        Me.curErhoehungWerbeanlagen.Fehlermeldung = Nothing
        Me.curErhoehungWerbeanlagen.HideValueByDisabling = true
        Me.curErhoehungWerbeanlagen.IsError = false
        Me.curErhoehungWerbeanlagen.IsPflichtfeld = false
        Me.curErhoehungWerbeanlagen.IsReadOnly = false
        Me.curErhoehungWerbeanlagen.KillValueByDisabling = false
        Me.curErhoehungWerbeanlagen.Location = New System.Drawing.Point(550, 57)
        Me.curErhoehungWerbeanlagen.Margin = New System.Windows.Forms.Padding(4)
    End Sub

End Class

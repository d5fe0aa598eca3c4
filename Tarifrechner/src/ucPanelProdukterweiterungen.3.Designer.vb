Partial Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPanelProdukterweiterungen))
        '
        'curBeitragRisiko873200
        '
        Me.curBeitragRisiko873200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragRisiko873200.Properties.AutoHeight = False
        Me.curBeitragRisiko873200.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curBeitragRisiko873200.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragRisiko873200.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragRisiko873200.Properties.ReadOnly = True
        Me.curBeitragRisiko873200.Round1000 = False
        Me.curBeitragRisiko873200.ShowErrorMsg = True
        Me.curBeitragRisiko873200.ShowZeroValue = False
        Me.curBeitragRisiko873200.Size = New System.Drawing.Size(80, 25)
        Me.curBeitragRisiko873200.TabIndex = 3
        Me.curBeitragRisiko873200.TabStop = False
        Me.curBeitragRisiko873200.Visible = False
        '
        'lblBeitragUHVOpt01
        '
        Me.lblBeitragUHVOpt01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBeitragUHVOpt01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragUHVOpt01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragUHVOpt01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBeitragUHVOpt01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBeitragUHVOpt01.Location = New System.Drawing.Point(677, 36)
        Me.lblBeitragUHVOpt01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragUHVOpt01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragUHVOpt01.Margin = New System.Windows.Forms.Padding(10, 8, 0, 8)
        Me.lblBeitragUHVOpt01.Name = "lblBeitragUHVOpt01"
        Me.lblBeitragUHVOpt01.Size = New System.Drawing.Size(125, 16)
        Me.lblBeitragUHVOpt01.TabIndex = 2
        Me.lblBeitragUHVOpt01.Text = "Jahresnettobeitrag"
        Me.lblBeitragUHVOpt01.Visible = False
        '
        'cmdAddRisiko873300
        '
        Me.cmdAddRisiko873300.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddRisiko873300.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdAddRisiko873300.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddRisiko873300.Appearance.Options.UseBackColor = True
        Me.cmdAddRisiko873300.Appearance.Options.UseFont = True
        Me.cmdAddRisiko873300.Appearance.Options.UseForeColor = True
        Me.cmdAddRisiko873300.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cmdAddRisiko873300.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAddRisiko873300.Enabled = False
        Me.cmdAddRisiko873300.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAddRisiko873300.Location = New System.Drawing.Point(492, 210)
        Me.cmdAddRisiko873300.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddRisiko873300.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddRisiko873300.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdAddRisiko873300.Name = "cmdAddRisiko873300"
        Me.cmdAddRisiko873300.Size = New System.Drawing.Size(133, 20)
        Me.cmdAddRisiko873300.TabIndex = 11
        Me.cmdAddRisiko873300.Text = "Anlage hinzufügen"
        '
        'cmdAddRisiko877000
        '
        Me.cmdAddRisiko877000.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddRisiko877000.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdAddRisiko877000.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddRisiko877000.Appearance.Options.UseBackColor = True
        Me.cmdAddRisiko877000.Appearance.Options.UseFont = True
        Me.cmdAddRisiko877000.Appearance.Options.UseForeColor = True
        Me.cmdAddRisiko877000.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cmdAddRisiko877000.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAddRisiko877000.Enabled = False
        Me.cmdAddRisiko877000.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAddRisiko877000.Location = New System.Drawing.Point(430, 366)
        Me.cmdAddRisiko877000.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddRisiko877000.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddRisiko877000.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdAddRisiko877000.Name = "cmdAddRisiko877000"
        Me.cmdAddRisiko877000.Size = New System.Drawing.Size(133, 20)
        Me.cmdAddRisiko877000.TabIndex = 18
        Me.cmdAddRisiko877000.Text = "Anlage hinzufügen"
        '
        'suffixBeitragUHVOpt01
        '
        Me.suffixBeitragUHVOpt01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBeitragUHVOpt01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBeitragUHVOpt01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBeitragUHVOpt01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixBeitragUHVOpt01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBeitragUHVOpt01.Location = New System.Drawing.Point(896, 36)
        Me.suffixBeitragUHVOpt01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBeitragUHVOpt01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBeitragUHVOpt01.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBeitragUHVOpt01.Name = "suffixBeitragUHVOpt01"
        Me.suffixBeitragUHVOpt01.Size = New System.Drawing.Size(8, 16)
        Me.suffixBeitragUHVOpt01.TabIndex = 4
        Me.suffixBeitragUHVOpt01.Text = "€"
        Me.suffixBeitragUHVOpt01.Visible = False
        '
        'optRisiko873200
        '
        Me.optRisiko873200.Enabled = False
        Me.optRisiko873200.Location = New System.Drawing.Point(33, 74)
        Me.optRisiko873200.Name = "optRisiko873200"
        Me.optRisiko873200.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optRisiko873200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optRisiko873200.Properties.Appearance.Options.UseBackColor = True
        Me.optRisiko873200.Properties.Appearance.Options.UseFont = True
        Me.optRisiko873200.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.optRisiko873200.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("bis max. 2.000l", "bis max. 2.000l"), New DevExpress.XtraEditors.Controls.RadioGroupItem("bis max. 3.000l", "bis max. 3.000l")})
        Me.optRisiko873200.Size = New System.Drawing.Size(261, 25)
        Me.optRisiko873200.TabIndex = 5
        Me.optRisiko873200.Visible = False
        '
        'curBeitragRisiko877000
        '
        Me.curBeitragRisiko877000.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragRisiko877000.EditValue = ""
        Me.curBeitragRisiko877000.Fehlermeldung = Nothing
        Me.curBeitragRisiko877000.HideValueByDisabling = False
        Me.curBeitragRisiko877000.IsError = False
        Me.curBeitragRisiko877000.IsPflichtfeld = False
        Me.curBeitragRisiko877000.IsReadOnly = True
        Me.curBeitragRisiko877000.KillValueByDisabling = True
        Me.curBeitragRisiko877000.Location = New System.Drawing.Point(812, 240)
        Me.curBeitragRisiko877000.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitragRisiko877000.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragRisiko877000.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragRisiko877000.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragRisiko877000.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragRisiko877000.Name = "curBeitragRisiko877000"
        Me.curBeitragRisiko877000.NullByDisabled = True
        Me.curBeitragRisiko877000.NumericFormat = "n2"
        Me.curBeitragRisiko877000.Precision = 2
        Me.curBeitragRisiko877000.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragRisiko877000.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko877000.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko877000.Properties.Appearance.Options.UseFont = True
        Me.curBeitragRisiko877000.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragRisiko877000.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragRisiko877000.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBeitragRisiko877000.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragRisiko877000.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko877000.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko877000.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragRisiko877000.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragRisiko877000.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragRisiko877000.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragRisiko877000.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragRisiko877000.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko877000.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko877000.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragRisiko877000.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragRisiko877000.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragRisiko877000.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko877000.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko877000.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragRisiko877000.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragRisiko877000.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragRisiko877000.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragRisiko877000.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragRisiko877000.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragRisiko877000.Properties.AutoHeight = False
        Me.curBeitragRisiko877000.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curBeitragRisiko877000.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragRisiko877000.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragRisiko877000.Properties.ReadOnly = True
        Me.curBeitragRisiko877000.Round1000 = False
        Me.curBeitragRisiko877000.ShowErrorMsg = True
        Me.curBeitragRisiko877000.ShowZeroValue = False
        Me.curBeitragRisiko877000.Size = New System.Drawing.Size(80, 25)
        Me.curBeitragRisiko877000.TabIndex = 15
        Me.curBeitragRisiko877000.TabStop = False
        '
        'curBeitragRisiko873300
        '
        Me.curBeitragRisiko873300.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragRisiko873300.EditValue = ""
        Me.curBeitragRisiko873300.Fehlermeldung = Nothing
        Me.curBeitragRisiko873300.HideValueByDisabling = False
        Me.curBeitragRisiko873300.IsError = False
        Me.curBeitragRisiko873300.IsPflichtfeld = False
        Me.curBeitragRisiko873300.IsReadOnly = True
        Me.curBeitragRisiko873300.KillValueByDisabling = True
        Me.curBeitragRisiko873300.Location = New System.Drawing.Point(812, 107)
        Me.curBeitragRisiko873300.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitragRisiko873300.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragRisiko873300.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragRisiko873300.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragRisiko873300.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragRisiko873300.Name = "curBeitragRisiko873300"
        Me.curBeitragRisiko873300.NullByDisabled = True
        Me.curBeitragRisiko873300.NumericFormat = "n2"
        Me.curBeitragRisiko873300.Precision = 2
        Me.curBeitragRisiko873300.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragRisiko873300.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko873300.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko873300.Properties.Appearance.Options.UseFont = True
        Me.curBeitragRisiko873300.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragRisiko873300.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragRisiko873300.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBeitragRisiko873300.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragRisiko873300.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko873300.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko873300.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragRisiko873300.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragRisiko873300.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragRisiko873300.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragRisiko873300.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragRisiko873300.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko873300.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko873300.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragRisiko873300.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragRisiko873300.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragRisiko873300.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko873300.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko873300.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragRisiko873300.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragRisiko873300.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragRisiko873300.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragRisiko873300.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragRisiko873300.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragRisiko873300.Properties.AutoHeight = False
        Me.curBeitragRisiko873300.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curBeitragRisiko873300.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragRisiko873300.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragRisiko873300.Properties.ReadOnly = True
        Me.curBeitragRisiko873300.Round1000 = False
        Me.curBeitragRisiko873300.ShowErrorMsg = True
        Me.curBeitragRisiko873300.ShowZeroValue = False
        Me.curBeitragRisiko873300.Size = New System.Drawing.Size(80, 25)
        Me.curBeitragRisiko873300.TabIndex = 8
        Me.curBeitragRisiko873300.TabStop = False
        '
        'lblBeitragUHVOpt04
        '
        Me.lblBeitragUHVOpt04.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBeitragUHVOpt04.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragUHVOpt04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragUHVOpt04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBeitragUHVOpt04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBeitragUHVOpt04.Location = New System.Drawing.Point(677, 244)
        Me.lblBeitragUHVOpt04.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragUHVOpt04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragUHVOpt04.Margin = New System.Windows.Forms.Padding(10, 8, 0, 8)
        Me.lblBeitragUHVOpt04.Name = "lblBeitragUHVOpt04"
        Me.lblBeitragUHVOpt04.Size = New System.Drawing.Size(125, 16)
        Me.lblBeitragUHVOpt04.TabIndex = 14
        Me.lblBeitragUHVOpt04.Text = "Jahresnettobeitrag"
        '
        'suffixBeitragUHVOpt04
        '
        Me.suffixBeitragUHVOpt04.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBeitragUHVOpt04.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBeitragUHVOpt04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBeitragUHVOpt04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixBeitragUHVOpt04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBeitragUHVOpt04.Location = New System.Drawing.Point(896, 244)
        Me.suffixBeitragUHVOpt04.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBeitragUHVOpt04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBeitragUHVOpt04.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBeitragUHVOpt04.Name = "suffixBeitragUHVOpt04"
        Me.suffixBeitragUHVOpt04.Size = New System.Drawing.Size(8, 16)
        Me.suffixBeitragUHVOpt04.TabIndex = 16
        Me.suffixBeitragUHVOpt04.Text = "€"
        '
        'suffixBeitragUHVOpt05
        '
        Me.suffixBeitragUHVOpt05.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBeitragUHVOpt05.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBeitragUHVOpt05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBeitragUHVOpt05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixBeitragUHVOpt05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBeitragUHVOpt05.Location = New System.Drawing.Point(896, 111)
        Me.suffixBeitragUHVOpt05.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBeitragUHVOpt05.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBeitragUHVOpt05.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBeitragUHVOpt05.Name = "suffixBeitragUHVOpt05"
        Me.suffixBeitragUHVOpt05.Size = New System.Drawing.Size(8, 16)
        Me.suffixBeitragUHVOpt05.TabIndex = 9
        Me.suffixBeitragUHVOpt05.Text = "€"
        '
        'lblBeitragUHVOpt05
        '
        Me.lblBeitragUHVOpt05.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBeitragUHVOpt05.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragUHVOpt05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragUHVOpt05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBeitragUHVOpt05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBeitragUHVOpt05.Location = New System.Drawing.Point(677, 111)
        Me.lblBeitragUHVOpt05.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragUHVOpt05.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragUHVOpt05.Margin = New System.Windows.Forms.Padding(10, 8, 0, 8)
        Me.lblBeitragUHVOpt05.Name = "lblBeitragUHVOpt05"
        Me.lblBeitragUHVOpt05.Size = New System.Drawing.Size(125, 16)
        Me.lblBeitragUHVOpt05.TabIndex = 7
        Me.lblBeitragUHVOpt05.Text = "Jahresnettobeitrag"
        '
        'infoUHVOpt04
        '
        Me.infoUHVOpt04.Image = CType(resources.GetObject("infoUHVOpt04.Image"), System.Drawing.Image)
        Me.infoUHVOpt04.Location = New System.Drawing.Point(399, 243)
        Me.infoUHVOpt04.Margin = New System.Windows.Forms.Padding(0)
        Me.infoUHVOpt04.Name = "infoUHVOpt04"
        Me.infoUHVOpt04.Size = New System.Drawing.Size(14, 14)
        Me.infoUHVOpt04.TabIndex = 21
        Me.infoUHVOpt04.TabStop = False
        Me.infoUHVOpt04.Visible = False
        '
        'lblRisiko873200
        '
        Me.lblRisiko873200.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisiko873200.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisiko873200.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisiko873200.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRisiko873200.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRisiko873200.Location = New System.Drawing.Point(38, 36)
        Me.lblRisiko873200.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisiko873200.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisiko873200.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblRisiko873200.Name = "lblRisiko873200"
        Me.lblRisiko873200.Size = New System.Drawing.Size(500, 37)
        Me.lblRisiko873200.TabIndex = 1
        Me.lblRisiko873200.Text = "WHG-Anlagendeckung (Risikobaustein 1.2.1) für Kleingebinde und " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maschineninhalte " & _
            "(Einzelbehältnis bis 60l, bei Mineralölen bis 210l)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblRisiko873200.Visible = False
        '
        'chkRisiko873200
        '
        Me.chkRisiko873200.Fehlermeldung = Nothing
        Me.chkRisiko873200.IsError = False
        Me.chkRisiko873200.IsPflichtfeld = False
        Me.chkRisiko873200.KillCheckByDisabling = False
        Me.chkRisiko873200.Location = New System.Drawing.Point(17, 33)
        Me.chkRisiko873200.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkRisiko873200.Name = "chkRisiko873200"
        Me.chkRisiko873200.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkRisiko873200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873200.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873200.Properties.Appearance.Options.UseBackColor = True
        Me.chkRisiko873200.Properties.Appearance.Options.UseFont = True
        Me.chkRisiko873200.Properties.Appearance.Options.UseForeColor = True
        Me.chkRisiko873200.Properties.Appearance.Options.UseTextOptions = True
        Me.chkRisiko873200.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873200.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873200.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873200.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkRisiko873200.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkRisiko873200.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkRisiko873200.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873200.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873200.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873200.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkRisiko873200.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkRisiko873200.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkRisiko873200.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873200.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873200.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873200.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkRisiko873200.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkRisiko873200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkRisiko873200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873200.Properties.AutoWidth = True
        Me.chkRisiko873200.Properties.Caption = ""
        Me.chkRisiko873200.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkRisiko873200.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRisiko873200.Size = New System.Drawing.Size(23, 19)
        Me.chkRisiko873200.TabIndex = 0
        Me.chkRisiko873200.Visible = False
        '
        'chkRisiko877000
        '
        Me.chkRisiko877000.Fehlermeldung = Nothing
        Me.chkRisiko877000.IsError = False
        Me.chkRisiko877000.IsPflichtfeld = False
        Me.chkRisiko877000.KillCheckByDisabling = False
        Me.chkRisiko877000.Location = New System.Drawing.Point(17, 241)
        Me.chkRisiko877000.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkRisiko877000.Name = "chkRisiko877000"
        Me.chkRisiko877000.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkRisiko877000.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko877000.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko877000.Properties.Appearance.Options.UseBackColor = True
        Me.chkRisiko877000.Properties.Appearance.Options.UseFont = True
        Me.chkRisiko877000.Properties.Appearance.Options.UseForeColor = True
        Me.chkRisiko877000.Properties.Appearance.Options.UseTextOptions = True
        Me.chkRisiko877000.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko877000.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko877000.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko877000.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkRisiko877000.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkRisiko877000.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkRisiko877000.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko877000.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko877000.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko877000.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkRisiko877000.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkRisiko877000.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkRisiko877000.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko877000.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko877000.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko877000.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkRisiko877000.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkRisiko877000.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkRisiko877000.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko877000.Properties.AutoWidth = True
        Me.chkRisiko877000.Properties.Caption = ""
        Me.chkRisiko877000.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkRisiko877000.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRisiko877000.Size = New System.Drawing.Size(23, 19)
        Me.chkRisiko877000.TabIndex = 12
        '
        'chkRisiko873300
        '
        Me.chkRisiko873300.Fehlermeldung = Nothing
        Me.chkRisiko873300.IsError = False
        Me.chkRisiko873300.IsPflichtfeld = False
        Me.chkRisiko873300.KillCheckByDisabling = False
        Me.chkRisiko873300.Location = New System.Drawing.Point(17, 108)
        Me.chkRisiko873300.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkRisiko873300.Name = "chkRisiko873300"
        Me.chkRisiko873300.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkRisiko873300.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873300.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873300.Properties.Appearance.Options.UseBackColor = True
        Me.chkRisiko873300.Properties.Appearance.Options.UseFont = True
        Me.chkRisiko873300.Properties.Appearance.Options.UseForeColor = True
        Me.chkRisiko873300.Properties.Appearance.Options.UseTextOptions = True
        Me.chkRisiko873300.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873300.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873300.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873300.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkRisiko873300.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkRisiko873300.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkRisiko873300.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873300.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873300.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873300.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkRisiko873300.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkRisiko873300.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkRisiko873300.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873300.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873300.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873300.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkRisiko873300.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkRisiko873300.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkRisiko873300.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873300.Properties.AutoWidth = True
        Me.chkRisiko873300.Properties.Caption = "Tankanlagen für Heizöl (Risikobaustein 1.2.1), Wagnis 873300"
        Me.chkRisiko873300.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkRisiko873300.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRisiko873300.Size = New System.Drawing.Size(415, 19)
        Me.chkRisiko873300.TabIndex = 6
        '
        'objDetailRisiko873300
        '
        Me.objDetailRisiko873300.AllowDelete = True
        Me.objDetailRisiko873300.AllowEdit = False
        Me.objDetailRisiko873300.AutoSize = True
        Me.objDetailRisiko873300.BackColor = System.Drawing.Color.Transparent
        Me.objDetailRisiko873300.Enabled = False
        Me.objDetailRisiko873300.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objDetailRisiko873300.LfdNummer = 1
        Me.objDetailRisiko873300.Location = New System.Drawing.Point(37, 139)
        Me.objDetailRisiko873300.ManuellerBS = False
        Me.objDetailRisiko873300.Name = "objDetailRisiko873300"
        Me.objDetailRisiko873300.RisikoZuschlagSatz = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objDetailRisiko873300.ShowCaptionLine = True
        Me.objDetailRisiko873300.ShowDataRow = True
        Me.objDetailRisiko873300.Size = New System.Drawing.Size(855, 63)
        Me.objDetailRisiko873300.SonderNachlassSatz = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objDetailRisiko873300.TabIndex = 10
        Me.objDetailRisiko873300.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        '
        'grpBHV23_24
        '
        Me.grpBHV23_24.AktivesPanel = True
        Me.grpBHV23_24.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV23_24.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV23_24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV23_24.Appearance.Options.UseBackColor = True
        Me.grpBHV23_24.Appearance.Options.UseBorderColor = True
        Me.grpBHV23_24.Appearance.Options.UseFont = True
        Me.grpBHV23_24.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV23_24.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV23_24.AppearanceCaption.Options.UseFont = True
        Me.grpBHV23_24.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV23_24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpBHV23_24.Controls.Add(Me.risiko706400)
        Me.grpBHV23_24.Controls.Add(Me.risiko706800)
        Me.grpBHV23_24.Controls.Add(Me.risiko707000)
        Me.grpBHV23_24.Controls.Add(Me.risiko707900)
        Me.grpBHV23_24.Label = "Vereins-Haftpflichtversicherung"
        Me.grpBHV23_24.Location = New System.Drawing.Point(0, 5364)
        Me.grpBHV23_24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV23_24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV23_24.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV23_24.Name = "grpBHV23_24"
        Me.grpBHV23_24.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV23_24.Size = New System.Drawing.Size(944, 549)
        Me.grpBHV23_24.TabIndex = 0
        '
        'risiko706400
        '
        Me.risiko706400.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko706400.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko706400.EditableBeitragssatz = False
        Me.risiko706400.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko706400.Infotext = ""
        Me.risiko706400.LabelBS = "Beitragssatz"
        Me.risiko706400.LabelMenge = "Menge"
        Me.risiko706400.LabelRisiko = "Zeile 1"
        Me.risiko706400.Location = New System.Drawing.Point(15, 30)
        Me.risiko706400.ManuellerBS = False
        Me.risiko706400.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko706400.Name = "risiko706400"
        Me.risiko706400.ShowBeitrag = True
        Me.risiko706400.ShowControl = False
        Me.risiko706400.ShowInfo = True
        Me.risiko706400.ShowMenge = True
        Me.risiko706400.ShowMindestbeitrag = True
        Me.risiko706400.Size = New System.Drawing.Size(928, 120)
        Me.risiko706400.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko706400.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko706400.SuffixMenge = " "
        Me.risiko706400.TabIndex = 0
        Me.risiko706400.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko706400.Wagnis = Nothing
        '
        'risiko706800
        '
        Me.risiko706800.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko706800.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko706800.EditableBeitragssatz = False
        Me.risiko706800.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko706800.Infotext = ""
        Me.risiko706800.LabelBS = "Beitragssatz"
        Me.risiko706800.LabelMenge = "Menge"
        Me.risiko706800.LabelRisiko = "Zeile 1"
        Me.risiko706800.Location = New System.Drawing.Point(15, 155)
        Me.risiko706800.ManuellerBS = False
        Me.risiko706800.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko706800.Name = "risiko706800"
        Me.risiko706800.ShowBeitrag = True
        Me.risiko706800.ShowControl = False
        Me.risiko706800.ShowInfo = True
        Me.risiko706800.ShowMenge = True
        Me.risiko706800.ShowMindestbeitrag = True
        Me.risiko706800.Size = New System.Drawing.Size(928, 120)
        Me.risiko706800.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko706800.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko706800.SuffixMenge = " "
        Me.risiko706800.TabIndex = 1
        Me.risiko706800.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko706800.Wagnis = Nothing
        '
        'risiko707000
        '
        Me.risiko707000.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko707000.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko707000.EditableBeitragssatz = False
        Me.risiko707000.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko707000.Infotext = ""
        Me.risiko707000.LabelBS = "Beitragssatz"
        Me.risiko707000.LabelMenge = "Menge"
        Me.risiko707000.LabelRisiko = "Zeile 1"
    End Sub

End Class

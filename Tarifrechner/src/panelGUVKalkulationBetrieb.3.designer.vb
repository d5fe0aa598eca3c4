Partial Class panelGUVKalkulationBetrieb
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGUVKalkulationBetrieb))
        Me.cmbGUBTagegeldAb.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBTagegeldAb.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBTagegeldAb.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGUBTagegeldAb.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGUBTagegeldAb.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBTagegeldAb.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBTagegeldAb.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbGUBTagegeldAb.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBTagegeldAb.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBTagegeldAb.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGUBTagegeldAb.Properties.AutoHeight = False
        Me.cmbGUBTagegeldAb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbGUBTagegeldAb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGUBTagegeldAb.Properties.Items.AddRange(New Object() {"43. Tag", "15. Tag", "8. Tag", "1. Tag"})
        Me.cmbGUBTagegeldAb.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbGUBTagegeldAb.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbGUBTagegeldAb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbGUBTagegeldAb.ShowErrorMsg = True
        Me.cmbGUBTagegeldAb.Size = New System.Drawing.Size(90, 25)
        Me.cmbGUBTagegeldAb.TabIndex = 18
        Me.cmbGUBTagegeldAb.Tag = "Save"
        '
        'infoGUBKosmOperationen
        '
        Me.infoGUBKosmOperationen.Image = CType(resources.GetObject("infoGUBKosmOperationen.Image"), System.Drawing.Image)
        Me.infoGUBKosmOperationen.Location = New System.Drawing.Point(323, 233)
        Me.infoGUBKosmOperationen.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBKosmOperationen.Name = "infoGUBKosmOperationen"
        Me.infoGUBKosmOperationen.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBKosmOperationen.TabIndex = 489
        Me.infoGUBKosmOperationen.TabStop = False
        Me.infoGUBKosmOperationen.Visible = False
        '
        'sufGUBKosmOperationen
        '
        Me.sufGUBKosmOperationen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUBKosmOperationen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUBKosmOperationen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUBKosmOperationen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufGUBKosmOperationen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufGUBKosmOperationen.Location = New System.Drawing.Point(435, 233)
        Me.sufGUBKosmOperationen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUBKosmOperationen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUBKosmOperationen.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUBKosmOperationen.Name = "sufGUBKosmOperationen"
        Me.sufGUBKosmOperationen.Size = New System.Drawing.Size(8, 14)
        Me.sufGUBKosmOperationen.TabIndex = 22
        Me.sufGUBKosmOperationen.Text = "€"
        '
        'curGUBKosmOperationen
        '
        Me.curGUBKosmOperationen.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBKosmOperationen.EditValue = ""
        Me.curGUBKosmOperationen.Fehlermeldung = Nothing
        Me.curGUBKosmOperationen.HideValueByDisabling = True
        Me.curGUBKosmOperationen.IsError = False
        Me.curGUBKosmOperationen.IsPflichtfeld = False
        Me.curGUBKosmOperationen.IsReadOnly = False
        Me.curGUBKosmOperationen.KillValueByDisabling = False
        Me.curGUBKosmOperationen.Location = New System.Drawing.Point(340, 228)
        Me.curGUBKosmOperationen.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBKosmOperationen.MaxValue = New Decimal(New Integer() {15000, 0, 0, 0})
        Me.curGUBKosmOperationen.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBKosmOperationen.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBKosmOperationen.MsgOutOfRange = "Die Höchstversicherungssumme 'Kosmetische Operationen' beträgt {1:n0} EUR. Bitte ä" & _
            "ndern Sie den Eintrag entsprechend."
        Me.curGUBKosmOperationen.Name = "curGUBKosmOperationen"
        Me.curGUBKosmOperationen.NullByDisabled = True
        Me.curGUBKosmOperationen.NumericFormat = "n0"
        Me.curGUBKosmOperationen.Precision = 0
        Me.curGUBKosmOperationen.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBKosmOperationen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKosmOperationen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBKosmOperationen.Properties.Appearance.Options.UseFont = True
        Me.curGUBKosmOperationen.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBKosmOperationen.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBKosmOperationen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBKosmOperationen.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBKosmOperationen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKosmOperationen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBKosmOperationen.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBKosmOperationen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBKosmOperationen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBKosmOperationen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBKosmOperationen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBKosmOperationen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKosmOperationen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBKosmOperationen.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBKosmOperationen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBKosmOperationen.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBKosmOperationen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKosmOperationen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBKosmOperationen.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBKosmOperationen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBKosmOperationen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBKosmOperationen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBKosmOperationen.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBKosmOperationen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBKosmOperationen.Properties.AutoHeight = False
        Me.curGUBKosmOperationen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBKosmOperationen.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBKosmOperationen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBKosmOperationen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBKosmOperationen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBKosmOperationen.Round1000 = False
        Me.curGUBKosmOperationen.ShowErrorMsg = True
        Me.curGUBKosmOperationen.ShowZeroValue = False
        Me.curGUBKosmOperationen.Size = New System.Drawing.Size(90, 25)
        Me.curGUBKosmOperationen.TabIndex = 21
        Me.curGUBKosmOperationen.Tag = "Save"
        '
        'lblGUBKosmOperationen
        '
        Me.lblGUBKosmOperationen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBKosmOperationen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBKosmOperationen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBKosmOperationen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBKosmOperationen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBKosmOperationen.Location = New System.Drawing.Point(12, 233)
        Me.lblGUBKosmOperationen.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBKosmOperationen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBKosmOperationen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBKosmOperationen.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBKosmOperationen.Name = "lblGUBKosmOperationen"
        Me.lblGUBKosmOperationen.Size = New System.Drawing.Size(306, 34)
        Me.lblGUBKosmOperationen.TabIndex = 20
        Me.lblGUBKosmOperationen.Text = "Kosmetische Operationen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(25.000 € sind beitragsfrei mitversichert)"
        '
        'optGUBPartnerrente
        '
        Me.optGUBPartnerrente.Location = New System.Drawing.Point(779, 58)
        Me.optGUBPartnerrente.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUBPartnerrente.Name = "optGUBPartnerrente"
        Me.optGUBPartnerrente.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUBPartnerrente.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBPartnerrente.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUBPartnerrente.Properties.Appearance.Options.UseBackColor = True
        Me.optGUBPartnerrente.Properties.Appearance.Options.UseFont = True
        Me.optGUBPartnerrente.Properties.Appearance.Options.UseForeColor = True
        Me.optGUBPartnerrente.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUBPartnerrente.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBPartnerrente.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBPartnerrente.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUBPartnerrente.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUBPartnerrente.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUBPartnerrente.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUBPartnerrente.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBPartnerrente.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBPartnerrente.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUBPartnerrente.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUBPartnerrente.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUBPartnerrente.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUBPartnerrente.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBPartnerrente.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBPartnerrente.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUBPartnerrente.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUBPartnerrente.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUBPartnerrente.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUBPartnerrente.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBPartnerrente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUBPartnerrente.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUBPartnerrente.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUBPartnerrente.Size = New System.Drawing.Size(120, 25)
        Me.optGUBPartnerrente.TabIndex = 7
        Me.optGUBPartnerrente.Visible = False
        '
        'infoGUBPartnerrente
        '
        Me.infoGUBPartnerrente.Image = CType(resources.GetObject("infoGUBPartnerrente.Image"), System.Drawing.Image)
        Me.infoGUBPartnerrente.Location = New System.Drawing.Point(643, 62)
        Me.infoGUBPartnerrente.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBPartnerrente.Name = "infoGUBPartnerrente"
        Me.infoGUBPartnerrente.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBPartnerrente.TabIndex = 485
        Me.infoGUBPartnerrente.TabStop = False
        Me.infoGUBPartnerrente.Visible = False
        '
        'lblGUBPartnerrente
        '
        Me.lblGUBPartnerrente.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBPartnerrente.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBPartnerrente.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBPartnerrente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBPartnerrente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBPartnerrente.Location = New System.Drawing.Point(451, 62)
        Me.lblGUBPartnerrente.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBPartnerrente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBPartnerrente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBPartnerrente.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBPartnerrente.Name = "lblGUBPartnerrente"
        Me.lblGUBPartnerrente.Size = New System.Drawing.Size(187, 14)
        Me.lblGUBPartnerrente.TabIndex = 6
        Me.lblGUBPartnerrente.Text = "Mit Partner- und Waisenrente"
        Me.lblGUBPartnerrente.Visible = False
        '
        'infoGUBTagegeld
        '
        Me.infoGUBTagegeld.Image = CType(resources.GetObject("infoGUBTagegeld.Image"), System.Drawing.Image)
        Me.infoGUBTagegeld.Location = New System.Drawing.Point(75, 169)
        Me.infoGUBTagegeld.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBTagegeld.Name = "infoGUBTagegeld"
        Me.infoGUBTagegeld.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBTagegeld.TabIndex = 482
        Me.infoGUBTagegeld.TabStop = False
        '
        'sufGUBTagegeld
        '
        Me.sufGUBTagegeld.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUBTagegeld.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUBTagegeld.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUBTagegeld.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufGUBTagegeld.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufGUBTagegeld.Location = New System.Drawing.Point(435, 169)
        Me.sufGUBTagegeld.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUBTagegeld.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUBTagegeld.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUBTagegeld.Name = "sufGUBTagegeld"
        Me.sufGUBTagegeld.Size = New System.Drawing.Size(8, 14)
        Me.sufGUBTagegeld.TabIndex = 16
        Me.sufGUBTagegeld.Text = "€"
        '
        'lblGUBTagegeldAb
        '
        Me.lblGUBTagegeldAb.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBTagegeldAb.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBTagegeldAb.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBTagegeldAb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBTagegeldAb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUBTagegeldAb.Location = New System.Drawing.Point(12, 201)
        Me.lblGUBTagegeldAb.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBTagegeldAb.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBTagegeldAb.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBTagegeldAb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUBTagegeldAb.Name = "lblGUBTagegeldAb"
        Me.lblGUBTagegeldAb.Size = New System.Drawing.Size(109, 14)
        Me.lblGUBTagegeldAb.TabIndex = 17
        Me.lblGUBTagegeldAb.Text = "Tagegeld ab dem"
        '
        'curGUBTagegeld
        '
        Me.curGUBTagegeld.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBTagegeld.EditValue = ""
        Me.curGUBTagegeld.Fehlermeldung = Nothing
        Me.curGUBTagegeld.HideValueByDisabling = True
        Me.curGUBTagegeld.IsError = False
        Me.curGUBTagegeld.IsPflichtfeld = False
        Me.curGUBTagegeld.IsReadOnly = False
        Me.curGUBTagegeld.KillValueByDisabling = False
        Me.curGUBTagegeld.Location = New System.Drawing.Point(340, 164)
        Me.curGUBTagegeld.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBTagegeld.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.curGUBTagegeld.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBTagegeld.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBTagegeld.MsgOutOfRange = "Die Höchstversicherungssumme 'Tagegeld' beträgt {1:n0} EUR. Bitte ändern Sie de" & _
            "n Eintrag entsprechend."
        Me.curGUBTagegeld.Name = "curGUBTagegeld"
        Me.curGUBTagegeld.NullByDisabled = True
        Me.curGUBTagegeld.NumericFormat = "n0"
        Me.curGUBTagegeld.Precision = 0
        Me.curGUBTagegeld.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBTagegeld.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBTagegeld.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBTagegeld.Properties.Appearance.Options.UseFont = True
        Me.curGUBTagegeld.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBTagegeld.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBTagegeld.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBTagegeld.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBTagegeld.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBTagegeld.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBTagegeld.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBTagegeld.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBTagegeld.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBTagegeld.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBTagegeld.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBTagegeld.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBTagegeld.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBTagegeld.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBTagegeld.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBTagegeld.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBTagegeld.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBTagegeld.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBTagegeld.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBTagegeld.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBTagegeld.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBTagegeld.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBTagegeld.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBTagegeld.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBTagegeld.Properties.AutoHeight = False
        Me.curGUBTagegeld.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBTagegeld.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBTagegeld.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBTagegeld.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBTagegeld.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBTagegeld.Round1000 = False
        Me.curGUBTagegeld.ShowErrorMsg = True
        Me.curGUBTagegeld.ShowZeroValue = False
        Me.curGUBTagegeld.Size = New System.Drawing.Size(90, 25)
        Me.curGUBTagegeld.TabIndex = 15
        Me.curGUBTagegeld.Tag = "Save"
        '
        'lblGUBTagegeld
        '
        Me.lblGUBTagegeld.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBTagegeld.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBTagegeld.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBTagegeld.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBTagegeld.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUBTagegeld.Location = New System.Drawing.Point(12, 169)
        Me.lblGUBTagegeld.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBTagegeld.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBTagegeld.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBTagegeld.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBTagegeld.Name = "lblGUBTagegeld"
        Me.lblGUBTagegeld.Size = New System.Drawing.Size(58, 14)
        Me.lblGUBTagegeld.TabIndex = 14
        Me.lblGUBTagegeld.Text = "Tagegeld"
        '
        'infoGUBUnfallrente
        '
        Me.infoGUBUnfallrente.Image = CType(resources.GetObject("infoGUBUnfallrente.Image"), System.Drawing.Image)
        Me.infoGUBUnfallrente.Location = New System.Drawing.Point(206, 69)
        Me.infoGUBUnfallrente.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBUnfallrente.Name = "infoGUBUnfallrente"
        Me.infoGUBUnfallrente.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBUnfallrente.TabIndex = 474
        Me.infoGUBUnfallrente.TabStop = False
        '
        'infoGUBUnfalltod
        '
        Me.infoGUBUnfalltod.Image = CType(resources.GetObject("infoGUBUnfalltod.Image"), System.Drawing.Image)
        Me.infoGUBUnfalltod.Location = New System.Drawing.Point(80, 37)
        Me.infoGUBUnfalltod.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBUnfalltod.Name = "infoGUBUnfalltod"
        Me.infoGUBUnfalltod.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBUnfalltod.TabIndex = 473
        Me.infoGUBUnfalltod.TabStop = False
        '
        'sufGUBUnfalltod
        '
        Me.sufGUBUnfalltod.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUBUnfalltod.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUBUnfalltod.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUBUnfalltod.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufGUBUnfalltod.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufGUBUnfalltod.Location = New System.Drawing.Point(435, 37)
        Me.sufGUBUnfalltod.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUBUnfalltod.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUBUnfalltod.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUBUnfalltod.Name = "sufGUBUnfalltod"
        Me.sufGUBUnfalltod.Size = New System.Drawing.Size(8, 14)
        Me.sufGUBUnfalltod.TabIndex = 2
        Me.sufGUBUnfalltod.Text = "€"
        '
        'sufGUBUnfallrente
        '
        Me.sufGUBUnfallrente.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUBUnfallrente.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUBUnfallrente.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUBUnfallrente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufGUBUnfallrente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufGUBUnfallrente.Location = New System.Drawing.Point(435, 69)
        Me.sufGUBUnfallrente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUBUnfallrente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUBUnfallrente.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUBUnfallrente.Name = "sufGUBUnfallrente"
        Me.sufGUBUnfallrente.Size = New System.Drawing.Size(8, 14)
        Me.sufGUBUnfallrente.TabIndex = 5
        Me.sufGUBUnfallrente.Text = "€"
        '
        'lblGUBUnfalltod
        '
        Me.lblGUBUnfalltod.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBUnfalltod.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBUnfalltod.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBUnfalltod.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBUnfalltod.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUBUnfalltod.Location = New System.Drawing.Point(12, 37)
        Me.lblGUBUnfalltod.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBUnfalltod.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBUnfalltod.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBUnfalltod.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUBUnfalltod.Name = "lblGUBUnfalltod"
        Me.lblGUBUnfalltod.Size = New System.Drawing.Size(63, 14)
        Me.lblGUBUnfalltod.TabIndex = 0
        Me.lblGUBUnfalltod.Text = "Unfall-Tod"
        '
        'curGUBUnfallrente
        '
        Me.curGUBUnfallrente.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBUnfallrente.EditValue = ""
        Me.curGUBUnfallrente.Fehlermeldung = Nothing
        Me.curGUBUnfallrente.HideValueByDisabling = True
        Me.curGUBUnfallrente.IsError = False
        Me.curGUBUnfallrente.IsPflichtfeld = False
        Me.curGUBUnfallrente.IsReadOnly = False
        Me.curGUBUnfallrente.KillValueByDisabling = False
        Me.curGUBUnfallrente.Location = New System.Drawing.Point(340, 64)
        Me.curGUBUnfallrente.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBUnfallrente.MaxValue = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.curGUBUnfallrente.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBUnfallrente.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBUnfallrente.MsgOutOfRange = "Die Höchstversicherungssumme 'Unfallrente' beträgt {1:n0} EUR. Bitte ändern Sie" & _
            " den Eintrag entsprechend."
        Me.curGUBUnfallrente.Name = "curGUBUnfallrente"
        Me.curGUBUnfallrente.NullByDisabled = True
        Me.curGUBUnfallrente.NumericFormat = "n0"
        Me.curGUBUnfallrente.Precision = 0
        Me.curGUBUnfallrente.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBUnfallrente.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfallrente.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfallrente.Properties.Appearance.Options.UseFont = True
        Me.curGUBUnfallrente.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBUnfallrente.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBUnfallrente.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBUnfallrente.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBUnfallrente.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfallrente.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfallrente.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBUnfallrente.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBUnfallrente.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBUnfallrente.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBUnfallrente.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBUnfallrente.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfallrente.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfallrente.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBUnfallrente.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBUnfallrente.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBUnfallrente.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfallrente.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfallrente.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBUnfallrente.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBUnfallrente.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBUnfallrente.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBUnfallrente.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBUnfallrente.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBUnfallrente.Properties.AutoHeight = False
        Me.curGUBUnfallrente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBUnfallrente.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBUnfallrente.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBUnfallrente.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBUnfallrente.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBUnfallrente.Round1000 = False
        Me.curGUBUnfallrente.ShowErrorMsg = True
        Me.curGUBUnfallrente.ShowZeroValue = False
        Me.curGUBUnfallrente.Size = New System.Drawing.Size(90, 25)
        Me.curGUBUnfallrente.TabIndex = 4
        Me.curGUBUnfallrente.Tag = "Save"
        '
        'curGUBUnfalltod
        '
        Me.curGUBUnfalltod.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBUnfalltod.EditValue = ""
        Me.curGUBUnfalltod.Fehlermeldung = Nothing
        Me.curGUBUnfalltod.HideValueByDisabling = True
        Me.curGUBUnfalltod.IsError = False
        Me.curGUBUnfalltod.IsPflichtfeld = False
        Me.curGUBUnfalltod.IsReadOnly = False
        Me.curGUBUnfalltod.KillValueByDisabling = False
        Me.curGUBUnfalltod.Location = New System.Drawing.Point(340, 32)
        Me.curGUBUnfalltod.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBUnfalltod.MaxValue = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.curGUBUnfalltod.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBUnfalltod.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBUnfalltod.MsgOutOfRange = "Die Höchstversicherungssumme 'Unfall-Tod' beträgt {1:n0} EUR. Bitte ändern Sie " & _
            "den Eintrag entsprechend."
        Me.curGUBUnfalltod.Name = "curGUBUnfalltod"
        Me.curGUBUnfalltod.NullByDisabled = True
        Me.curGUBUnfalltod.NumericFormat = "n0"
        Me.curGUBUnfalltod.Precision = 0
        Me.curGUBUnfalltod.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBUnfalltod.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfalltod.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfalltod.Properties.Appearance.Options.UseFont = True
        Me.curGUBUnfalltod.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBUnfalltod.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBUnfalltod.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBUnfalltod.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfalltod.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfalltod.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBUnfalltod.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.Options.UseForeColor = True
    End Sub

End Class

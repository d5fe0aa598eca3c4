Partial Class ucHaftVersicherungsumfang
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucHaftVersicherungsumfang))
        '
        'perRisikozuschlag
        '
        Me.perRisikozuschlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perRisikozuschlag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perRisikozuschlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perRisikozuschlag.Properties.MaxLength = 3
        Me.perRisikozuschlag.Round1000 = False
        Me.perRisikozuschlag.ShowErrorMsg = True
        Me.perRisikozuschlag.ShowZeroValue = False
        Me.perRisikozuschlag.Size = New System.Drawing.Size(65, 25)
        Me.perRisikozuschlag.TabIndex = 32
        '
        'chkRisikozuschlag
        '
        Me.chkRisikozuschlag.Fehlermeldung = Nothing
        Me.chkRisikozuschlag.IsError = False
        Me.chkRisikozuschlag.IsPflichtfeld = False
        Me.chkRisikozuschlag.KillCheckByDisabling = False
        Me.chkRisikozuschlag.Location = New System.Drawing.Point(17, 204)
        Me.chkRisikozuschlag.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkRisikozuschlag.Name = "chkRisikozuschlag"
        Me.chkRisikozuschlag.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkRisikozuschlag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisikozuschlag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkRisikozuschlag.Properties.Appearance.Options.UseBackColor = True
        Me.chkRisikozuschlag.Properties.Appearance.Options.UseFont = True
        Me.chkRisikozuschlag.Properties.Appearance.Options.UseForeColor = True
        Me.chkRisikozuschlag.Properties.Appearance.Options.UseTextOptions = True
        Me.chkRisikozuschlag.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisikozuschlag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisikozuschlag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkRisikozuschlag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkRisikozuschlag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkRisikozuschlag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkRisikozuschlag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisikozuschlag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisikozuschlag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkRisikozuschlag.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkRisikozuschlag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkRisikozuschlag.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkRisikozuschlag.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisikozuschlag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisikozuschlag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkRisikozuschlag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkRisikozuschlag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkRisikozuschlag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisikozuschlag.Properties.Caption = "Risikozuschlag"
        Me.chkRisikozuschlag.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkRisikozuschlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRisikozuschlag.Size = New System.Drawing.Size(245, 19)
        Me.chkRisikozuschlag.TabIndex = 31
        '
        'info02Beitragsermittlung
        '
        Me.info02Beitragsermittlung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info02Beitragsermittlung.Image = CType(resources.GetObject("info02Beitragsermittlung.Image"), System.Drawing.Image)
        Me.info02Beitragsermittlung.Location = New System.Drawing.Point(923, 18)
        Me.info02Beitragsermittlung.Margin = New System.Windows.Forms.Padding(0)
        Me.info02Beitragsermittlung.Name = "info02Beitragsermittlung"
        Me.info02Beitragsermittlung.Size = New System.Drawing.Size(14, 14)
        Me.info02Beitragsermittlung.TabIndex = 30
        Me.info02Beitragsermittlung.TabStop = False
        Me.info02Beitragsermittlung.Visible = False
        '
        'suffixSondernachlass
        '
        Me.suffixSondernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixSondernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixSondernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixSondernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixSondernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.suffixSondernachlass.Location = New System.Drawing.Point(406, 172)
        Me.suffixSondernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixSondernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixSondernachlass.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixSondernachlass.Name = "suffixSondernachlass"
        Me.suffixSondernachlass.Size = New System.Drawing.Size(13, 14)
        Me.suffixSondernachlass.TabIndex = 29
        Me.suffixSondernachlass.Text = "%"
        '
        'perSondernachlass
        '
        Me.perSondernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlass.EditValue = ""
        Me.perSondernachlass.Fehlermeldung = Nothing
        Me.perSondernachlass.HideValueByDisabling = True
        Me.perSondernachlass.IsError = False
        Me.perSondernachlass.IsPflichtfeld = False
        Me.perSondernachlass.IsReadOnly = False
        Me.perSondernachlass.KillValueByDisabling = False
        Me.perSondernachlass.Location = New System.Drawing.Point(337, 168)
        Me.perSondernachlass.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perSondernachlass.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSondernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSondernachlass.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis " & _
            "{1} ein!"
        Me.perSondernachlass.Name = "perSondernachlass"
        Me.perSondernachlass.NullByDisabled = True
        Me.perSondernachlass.NumericFormat = "n0"
        Me.perSondernachlass.Precision = 0
        Me.perSondernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.Appearance.Options.UseFont = True
        Me.perSondernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perSondernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSondernachlass.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSondernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSondernachlass.Properties.AutoHeight = False
        Me.perSondernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perSondernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSondernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSondernachlass.Properties.MaxLength = 2
        Me.perSondernachlass.Round1000 = False
        Me.perSondernachlass.ShowErrorMsg = True
        Me.perSondernachlass.ShowZeroValue = False
        Me.perSondernachlass.Size = New System.Drawing.Size(65, 25)
        Me.perSondernachlass.TabIndex = 28
        '
        'chkSondernachlass
        '
        Me.chkSondernachlass.Fehlermeldung = Nothing
        Me.chkSondernachlass.IsError = False
        Me.chkSondernachlass.IsPflichtfeld = False
        Me.chkSondernachlass.KillCheckByDisabling = False
        Me.chkSondernachlass.Location = New System.Drawing.Point(17, 172)
        Me.chkSondernachlass.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkSondernachlass.Name = "chkSondernachlass"
        Me.chkSondernachlass.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkSondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSondernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkSondernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.chkSondernachlass.Properties.Appearance.Options.UseFont = True
        Me.chkSondernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.chkSondernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSondernachlass.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkSondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkSondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkSondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkSondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkSondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkSondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkSondernachlass.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkSondernachlass.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkSondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkSondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkSondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkSondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSondernachlass.Properties.Caption = "Sondernachlass"
        Me.chkSondernachlass.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkSondernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkSondernachlass.Size = New System.Drawing.Size(245, 19)
        Me.chkSondernachlass.TabIndex = 25
        '
        'intAnzFilialen
        '
        Me.intAnzFilialen.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intAnzFilialen.EditValue = ""
        Me.intAnzFilialen.Fehlermeldung = Nothing
        Me.intAnzFilialen.HideValueByDisabling = True
        Me.intAnzFilialen.IsError = False
        Me.intAnzFilialen.IsPflichtfeld = False
        Me.intAnzFilialen.IsReadOnly = False
        Me.intAnzFilialen.KillValueByDisabling = False
        Me.intAnzFilialen.Location = New System.Drawing.Point(337, 136)
        Me.intAnzFilialen.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intAnzFilialen.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.intAnzFilialen.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intAnzFilialen.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intAnzFilialen.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis " & _
            "{1} ein!"
        Me.intAnzFilialen.Name = "intAnzFilialen"
        Me.intAnzFilialen.NullByDisabled = True
        Me.intAnzFilialen.NumericFormat = "n0"
        Me.intAnzFilialen.Precision = 0
        Me.intAnzFilialen.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intAnzFilialen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzFilialen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intAnzFilialen.Properties.Appearance.Options.UseFont = True
        Me.intAnzFilialen.Properties.Appearance.Options.UseForeColor = True
        Me.intAnzFilialen.Properties.Appearance.Options.UseTextOptions = True
        Me.intAnzFilialen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intAnzFilialen.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzFilialen.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intAnzFilialen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzFilialen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intAnzFilialen.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intAnzFilialen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intAnzFilialen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intAnzFilialen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intAnzFilialen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intAnzFilialen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzFilialen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intAnzFilialen.Properties.AppearanceFocused.Options.UseFont = True
        Me.intAnzFilialen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intAnzFilialen.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.intAnzFilialen.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzFilialen.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intAnzFilialen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzFilialen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intAnzFilialen.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intAnzFilialen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intAnzFilialen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intAnzFilialen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intAnzFilialen.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.intAnzFilialen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intAnzFilialen.Properties.AutoHeight = False
        Me.intAnzFilialen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.intAnzFilialen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intAnzFilialen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intAnzFilialen.Properties.MaxLength = 2
        Me.intAnzFilialen.Round1000 = False
        Me.intAnzFilialen.ShowErrorMsg = True
        Me.intAnzFilialen.ShowZeroValue = False
        Me.intAnzFilialen.Size = New System.Drawing.Size(65, 25)
        Me.intAnzFilialen.TabIndex = 23
        '
        'lblAnzFilialen
        '
        Me.lblAnzFilialen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblAnzFilialen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAnzFilialen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAnzFilialen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblAnzFilialen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAnzFilialen.Location = New System.Drawing.Point(282, 142)
        Me.lblAnzFilialen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAnzFilialen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAnzFilialen.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblAnzFilialen.Name = "lblAnzFilialen"
        Me.lblAnzFilialen.Size = New System.Drawing.Size(50, 16)
        Me.lblAnzFilialen.TabIndex = 22
        Me.lblAnzFilialen.Text = "Anzahl"
        '
        'sufBeitrag2
        '
        Me.sufBeitrag2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufBeitrag2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufBeitrag2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufBeitrag2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufBeitrag2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufBeitrag2.Location = New System.Drawing.Point(896, 91)
        Me.sufBeitrag2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufBeitrag2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufBeitrag2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufBeitrag2.Name = "sufBeitrag2"
        Me.sufBeitrag2.Size = New System.Drawing.Size(8, 16)
        Me.sufBeitrag2.TabIndex = 20
        Me.sufBeitrag2.Text = "€"
        '
        'sufMinBeitrag2
        '
        Me.sufMinBeitrag2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufMinBeitrag2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufMinBeitrag2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufMinBeitrag2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufMinBeitrag2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufMinBeitrag2.Location = New System.Drawing.Point(761, 91)
        Me.sufMinBeitrag2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufMinBeitrag2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufMinBeitrag2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufMinBeitrag2.Name = "sufMinBeitrag2"
        Me.sufMinBeitrag2.Size = New System.Drawing.Size(8, 16)
        Me.sufMinBeitrag2.TabIndex = 18
        Me.sufMinBeitrag2.Text = "€"
        Me.sufMinBeitrag2.Visible = False
        '
        'chkMitversicherungFilialen
        '
        Me.chkMitversicherungFilialen.Fehlermeldung = Nothing
        Me.chkMitversicherungFilialen.IsError = False
        Me.chkMitversicherungFilialen.IsPflichtfeld = False
        Me.chkMitversicherungFilialen.KillCheckByDisabling = False
        Me.chkMitversicherungFilialen.Location = New System.Drawing.Point(17, 140)
        Me.chkMitversicherungFilialen.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkMitversicherungFilialen.Name = "chkMitversicherungFilialen"
        Me.chkMitversicherungFilialen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkMitversicherungFilialen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkMitversicherungFilialen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkMitversicherungFilialen.Properties.Appearance.Options.UseBackColor = True
        Me.chkMitversicherungFilialen.Properties.Appearance.Options.UseFont = True
        Me.chkMitversicherungFilialen.Properties.Appearance.Options.UseForeColor = True
        Me.chkMitversicherungFilialen.Properties.Appearance.Options.UseTextOptions = True
        Me.chkMitversicherungFilialen.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkMitversicherungFilialen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkMitversicherungFilialen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkMitversicherungFilialen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkMitversicherungFilialen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkMitversicherungFilialen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkMitversicherungFilialen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkMitversicherungFilialen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkMitversicherungFilialen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkMitversicherungFilialen.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkMitversicherungFilialen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkMitversicherungFilialen.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkMitversicherungFilialen.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkMitversicherungFilialen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkMitversicherungFilialen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkMitversicherungFilialen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkMitversicherungFilialen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkMitversicherungFilialen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkMitversicherungFilialen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkMitversicherungFilialen.Properties.Caption = "Filial-/Zweigbetriebe vorhanden"
        Me.chkMitversicherungFilialen.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkMitversicherungFilialen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkMitversicherungFilialen.Size = New System.Drawing.Size(231, 19)
        Me.chkMitversicherungFilialen.TabIndex = 21
        '
        'sufRisiko2
        '
        Me.sufRisiko2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufRisiko2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufRisiko2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufRisiko2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufRisiko2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufRisiko2.Location = New System.Drawing.Point(592, 91)
        Me.sufRisiko2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufRisiko2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufRisiko2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufRisiko2.Name = "sufRisiko2"
        Me.sufRisiko2.Size = New System.Drawing.Size(20, 16)
        Me.sufRisiko2.TabIndex = 16
        Me.sufRisiko2.Text = "‰"
        '
        'curBeitrag2
        '
        Me.curBeitrag2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag2.EditValue = ""
        Me.curBeitrag2.Fehlermeldung = Nothing
        Me.curBeitrag2.HideValueByDisabling = False
        Me.curBeitrag2.IsError = False
        Me.curBeitrag2.IsPflichtfeld = False
        Me.curBeitrag2.IsReadOnly = True
        Me.curBeitrag2.KillValueByDisabling = True
        Me.curBeitrag2.Location = New System.Drawing.Point(812, 87)
        Me.curBeitrag2.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitrag2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitrag2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitrag2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitrag2.Name = "curBeitrag2"
        Me.curBeitrag2.NullByDisabled = True
        Me.curBeitrag2.NumericFormat = "n2"
        Me.curBeitrag2.Precision = 2
        Me.curBeitrag2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitrag2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag2.Properties.Appearance.Options.UseFont = True
        Me.curBeitrag2.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitrag2.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitrag2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitrag2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitrag2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitrag2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitrag2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitrag2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitrag2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitrag2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitrag2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitrag2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitrag2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBeitrag2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitrag2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitrag2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitrag2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitrag2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitrag2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitrag2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitrag2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitrag2.Properties.AutoHeight = False
        Me.curBeitrag2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitrag2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitrag2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitrag2.Properties.ReadOnly = True
        Me.curBeitrag2.Round1000 = False
        Me.curBeitrag2.ShowErrorMsg = True
        Me.curBeitrag2.ShowZeroValue = False
        Me.curBeitrag2.Size = New System.Drawing.Size(80, 25)
        Me.curBeitrag2.TabIndex = 19
        Me.curBeitrag2.TabStop = False
        '
        'curMinBeitrag2
        '
        Me.curMinBeitrag2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curMinBeitrag2.EditValue = ""
        Me.curMinBeitrag2.Fehlermeldung = Nothing
        Me.curMinBeitrag2.HideValueByDisabling = False
        Me.curMinBeitrag2.IsError = False
        Me.curMinBeitrag2.IsPflichtfeld = False
        Me.curMinBeitrag2.IsReadOnly = True
        Me.curMinBeitrag2.KillValueByDisabling = True
        Me.curMinBeitrag2.Location = New System.Drawing.Point(677, 87)
        Me.curMinBeitrag2.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curMinBeitrag2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curMinBeitrag2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curMinBeitrag2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curMinBeitrag2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curMinBeitrag2.Name = "curMinBeitrag2"
        Me.curMinBeitrag2.NullByDisabled = True
        Me.curMinBeitrag2.NumericFormat = "n2"
        Me.curMinBeitrag2.Precision = 2
        Me.curMinBeitrag2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curMinBeitrag2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitrag2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitrag2.Properties.Appearance.Options.UseFont = True
        Me.curMinBeitrag2.Properties.Appearance.Options.UseForeColor = True
        Me.curMinBeitrag2.Properties.Appearance.Options.UseTextOptions = True
        Me.curMinBeitrag2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curMinBeitrag2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curMinBeitrag2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curMinBeitrag2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitrag2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitrag2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curMinBeitrag2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curMinBeitrag2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curMinBeitrag2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curMinBeitrag2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curMinBeitrag2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitrag2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitrag2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curMinBeitrag2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curMinBeitrag2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curMinBeitrag2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curMinBeitrag2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curMinBeitrag2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMinBeitrag2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curMinBeitrag2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curMinBeitrag2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curMinBeitrag2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curMinBeitrag2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curMinBeitrag2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curMinBeitrag2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curMinBeitrag2.Properties.AutoHeight = False
        Me.curMinBeitrag2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curMinBeitrag2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curMinBeitrag2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curMinBeitrag2.Properties.ReadOnly = True
        Me.curMinBeitrag2.Round1000 = False
        Me.curMinBeitrag2.ShowErrorMsg = True
        Me.curMinBeitrag2.ShowZeroValue = False
        Me.curMinBeitrag2.Size = New System.Drawing.Size(80, 25)
        Me.curMinBeitrag2.TabIndex = 17
        Me.curMinBeitrag2.TabStop = False
        Me.curMinBeitrag2.Visible = False
        '
        'bsRisiko2
        '
        Me.bsRisiko2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRisiko2.EditValue = ""
        Me.bsRisiko2.Fehlermeldung = Nothing
        Me.bsRisiko2.HideValueByDisabling = False
        Me.bsRisiko2.IsError = False
        Me.bsRisiko2.IsPflichtfeld = False
        Me.bsRisiko2.IsReadOnly = True
        Me.bsRisiko2.KillValueByDisabling = True
        Me.bsRisiko2.Location = New System.Drawing.Point(508, 87)
        Me.bsRisiko2.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.bsRisiko2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRisiko2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRisiko2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRisiko2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRisiko2.Name = "bsRisiko2"
        Me.bsRisiko2.NullByDisabled = True
        Me.bsRisiko2.NumericFormat = "n2"
        Me.bsRisiko2.Precision = 2
        Me.bsRisiko2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRisiko2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsRisiko2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRisiko2.Properties.Appearance.Options.UseFont = True
        Me.bsRisiko2.Properties.Appearance.Options.UseForeColor = True
        Me.bsRisiko2.Properties.Appearance.Options.UseTextOptions = True
    End Sub

End Class

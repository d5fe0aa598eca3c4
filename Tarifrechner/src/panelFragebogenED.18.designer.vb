Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Me.txtED6_2_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_2_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6_2_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6_2_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6_2_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6_2_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6_2_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_2_Anz.Properties.AutoHeight = False
        Me.txtED6_2_Anz.Properties.BorderStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtED6_2_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6_2_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6_2_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED6_2_Anz.TabIndex = 14
        '
        'lblED6_3_1
        '
        Me.lblED6_3_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6_3_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6_3_1.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.lblED6_3_1.Appearance.TextOptions.WordWrap = CType(2, DevExpress.Utils.WordWrap)
        Me.lblED6_3_1.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblED6_3_1.Location = New System.Drawing.Point(12, 179)
        Me.lblED6_3_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6_3_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6_3_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6_3_1.Name = "lblED6_3_1"
        Me.lblED6_3_1.Size = New System.Drawing.Size(88, 14)
        Me.lblED6_3_1.TabIndex = 17
        Me.lblED6_3_1.Text = "Verglasung b)"
        '
        'lblED6_4_1
        '
        Me.lblED6_4_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6_4_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6_4_1.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.lblED6_4_1.Appearance.TextOptions.WordWrap = CType(2, DevExpress.Utils.WordWrap)
        Me.lblED6_4_1.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblED6_4_1.Location = New System.Drawing.Point(12, 211)
        Me.lblED6_4_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6_4_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6_4_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6_4_1.Name = "lblED6_4_1"
        Me.lblED6_4_1.Size = New System.Drawing.Size(86, 14)
        Me.lblED6_4_1.TabIndex = 22
        Me.lblED6_4_1.Text = "Verglasung c)"
        '
        'lblED6_4_2
        '
        Me.lblED6_4_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6_4_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6_4_2.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.lblED6_4_2.Appearance.TextOptions.WordWrap = CType(2, DevExpress.Utils.WordWrap)
        Me.lblED6_4_2.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblED6_4_2.Location = New System.Drawing.Point(135, 211)
        Me.lblED6_4_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6_4_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6_4_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6_4_2.Name = "lblED6_4_2"
        Me.lblED6_4_2.Size = New System.Drawing.Size(294, 14)
        Me.lblED6_4_2.TabIndex = 23
        Me.lblED6_4_2.Text = "Metall-/Holzladen, gegen Hochheben gesichert"
        '
        'optED6_4_SK
        '
        Me.optED6_4_SK.Location = New System.Drawing.Point(674, 207)
        Me.optED6_4_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED6_4_SK.Name = "optED6_4_SK"
        Me.optED6_4_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED6_4_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_4_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED6_4_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED6_4_SK.Properties.Appearance.Options.UseFont = True
        Me.optED6_4_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED6_4_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED6_4_SK.Properties.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_4_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_4_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED6_4_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED6_4_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED6_4_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED6_4_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_4_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_4_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED6_4_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED6_4_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED6_4_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED6_4_SK.Properties.AppearanceFocused.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_4_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_4_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED6_4_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED6_4_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED6_4_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED6_4_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_4_SK.Properties.BorderStyle = CType(0, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.optED6_4_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED6_4_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED6_4_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED6_4_SK.TabIndex = 26
        '
        'txtED6_4_Lage
        '
        Me.txtED6_4_Lage.Fehlermeldung = Nothing
        Me.txtED6_4_Lage.HideValueByDisabling = True
        Me.txtED6_4_Lage.IsError = False
        Me.txtED6_4_Lage.IsPflichtfeld = False
        Me.txtED6_4_Lage.IsReadOnly = False
        Me.txtED6_4_Lage.KillValueByDisabling = False
        Me.txtED6_4_Lage.Location = New System.Drawing.Point(514, 207)
        Me.txtED6_4_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED6_4_Lage.Name = "txtED6_4_Lage"
        Me.txtED6_4_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_4_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6_4_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED6_4_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6_4_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_4_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_4_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6_4_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6_4_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6_4_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6_4_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6_4_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_4_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_4_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6_4_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6_4_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED6_4_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_4_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_4_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6_4_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6_4_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6_4_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6_4_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6_4_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_4_Lage.Properties.AutoHeight = False
        Me.txtED6_4_Lage.Properties.BorderStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtED6_4_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6_4_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6_4_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED6_4_Lage.TabIndex = 25
        '
        'txtED6_4_Anz
        '
        Me.txtED6_4_Anz.Fehlermeldung = Nothing
        Me.txtED6_4_Anz.HideValueByDisabling = True
        Me.txtED6_4_Anz.IsError = False
        Me.txtED6_4_Anz.IsPflichtfeld = False
        Me.txtED6_4_Anz.IsReadOnly = False
        Me.txtED6_4_Anz.KillValueByDisabling = False
        Me.txtED6_4_Anz.Location = New System.Drawing.Point(467, 207)
        Me.txtED6_4_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED6_4_Anz.Name = "txtED6_4_Anz"
        Me.txtED6_4_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_4_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6_4_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED6_4_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6_4_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_4_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_4_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6_4_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6_4_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6_4_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6_4_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6_4_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_4_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_4_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6_4_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6_4_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED6_4_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_4_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_4_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6_4_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6_4_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6_4_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6_4_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6_4_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_4_Anz.Properties.AutoHeight = False
        Me.txtED6_4_Anz.Properties.BorderStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtED6_4_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6_4_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6_4_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED6_4_Anz.TabIndex = 24
        '
        'lblED6_3_2
        '
        Me.lblED6_3_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6_3_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6_3_2.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.lblED6_3_2.Appearance.TextOptions.WordWrap = CType(2, DevExpress.Utils.WordWrap)
        Me.lblED6_3_2.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblED6_3_2.Location = New System.Drawing.Point(135, 179)
        Me.lblED6_3_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6_3_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6_3_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6_3_2.Name = "lblED6_3_2"
        Me.lblED6_3_2.Size = New System.Drawing.Size(310, 14)
        Me.lblED6_3_2.TabIndex = 18
        Me.lblED6_3_2.Text = "nicht abschraubbares oder verschließbares Gitter"
        '
        'optED6_3_SK
        '
        Me.optED6_3_SK.Location = New System.Drawing.Point(674, 175)
        Me.optED6_3_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED6_3_SK.Name = "optED6_3_SK"
        Me.optED6_3_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED6_3_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_3_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED6_3_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED6_3_SK.Properties.Appearance.Options.UseFont = True
        Me.optED6_3_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED6_3_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED6_3_SK.Properties.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_3_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_3_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED6_3_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED6_3_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED6_3_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED6_3_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_3_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_3_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED6_3_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED6_3_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED6_3_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED6_3_SK.Properties.AppearanceFocused.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_3_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_3_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED6_3_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED6_3_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED6_3_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED6_3_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_3_SK.Properties.BorderStyle = CType(0, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.optED6_3_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED6_3_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED6_3_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED6_3_SK.TabIndex = 21
        '
        'txtED6_3_Lage
        '
        Me.txtED6_3_Lage.Fehlermeldung = Nothing
        Me.txtED6_3_Lage.HideValueByDisabling = True
        Me.txtED6_3_Lage.IsError = False
        Me.txtED6_3_Lage.IsPflichtfeld = False
        Me.txtED6_3_Lage.IsReadOnly = False
        Me.txtED6_3_Lage.KillValueByDisabling = False
        Me.txtED6_3_Lage.Location = New System.Drawing.Point(514, 175)
        Me.txtED6_3_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED6_3_Lage.Name = "txtED6_3_Lage"
        Me.txtED6_3_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_3_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6_3_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED6_3_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6_3_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_3_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_3_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6_3_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6_3_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6_3_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6_3_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6_3_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_3_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_3_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6_3_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6_3_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED6_3_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_3_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_3_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6_3_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6_3_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6_3_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6_3_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6_3_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_3_Lage.Properties.AutoHeight = False
        Me.txtED6_3_Lage.Properties.BorderStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtED6_3_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6_3_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6_3_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED6_3_Lage.TabIndex = 20
        '
        'txtED6_3_Anz
        '
        Me.txtED6_3_Anz.Fehlermeldung = Nothing
        Me.txtED6_3_Anz.HideValueByDisabling = True
        Me.txtED6_3_Anz.IsError = False
        Me.txtED6_3_Anz.IsPflichtfeld = False
        Me.txtED6_3_Anz.IsReadOnly = False
        Me.txtED6_3_Anz.KillValueByDisabling = False
        Me.txtED6_3_Anz.Location = New System.Drawing.Point(467, 175)
        Me.txtED6_3_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED6_3_Anz.Name = "txtED6_3_Anz"
        Me.txtED6_3_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_3_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6_3_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED6_3_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6_3_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_3_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_3_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6_3_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6_3_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6_3_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6_3_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6_3_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_3_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_3_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6_3_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6_3_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED6_3_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_3_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_3_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6_3_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6_3_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6_3_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6_3_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6_3_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_3_Anz.Properties.AutoHeight = False
        Me.txtED6_3_Anz.Properties.BorderStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtED6_3_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6_3_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6_3_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED6_3_Anz.TabIndex = 19
        '
        'lblED6_1_2
        '
        Me.lblED6_1_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6_1_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6_1_2.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.lblED6_1_2.Appearance.TextOptions.WordWrap = CType(2, DevExpress.Utils.WordWrap)
        Me.lblED6_1_2.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblED6_1_2.Location = New System.Drawing.Point(135, 115)
        Me.lblED6_1_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6_1_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6_1_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6_1_2.Name = "lblED6_1_2"
        Me.lblED6_1_2.Size = New System.Drawing.Size(162, 14)
        Me.lblED6_1_2.TabIndex = 7
        Me.lblED6_1_2.Text = "EH-Glas Kl. EH 1 (DIN B 1) "
        '
        'lblED6_1_1
        '
        Me.lblED6_1_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6_1_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6_1_1.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.lblED6_1_1.Appearance.TextOptions.WordWrap = CType(2, DevExpress.Utils.WordWrap)
        Me.lblED6_1_1.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblED6_1_1.Location = New System.Drawing.Point(12, 115)
        Me.lblED6_1_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6_1_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6_1_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6_1_1.Name = "lblED6_1_1"
        Me.lblED6_1_1.Size = New System.Drawing.Size(88, 14)
        Me.lblED6_1_1.TabIndex = 6
        Me.lblED6_1_1.Text = "Verglasung a)"
        '
        'optED6_1_SK
        '
        Me.optED6_1_SK.Location = New System.Drawing.Point(674, 111)
        Me.optED6_1_SK.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optED6_1_SK.Name = "optED6_1_SK"
        Me.optED6_1_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED6_1_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_1_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED6_1_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED6_1_SK.Properties.Appearance.Options.UseFont = True
        Me.optED6_1_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED6_1_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED6_1_SK.Properties.Appearance.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_1_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_1_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED6_1_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED6_1_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED6_1_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED6_1_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_1_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_1_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED6_1_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED6_1_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED6_1_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED6_1_SK.Properties.AppearanceFocused.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_1_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_1_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED6_1_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED6_1_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED6_1_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED6_1_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(1, DevExpress.Utils.VertAlignment)
        Me.optED6_1_SK.Properties.BorderStyle = CType(0, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.optED6_1_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED6_1_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED6_1_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED6_1_SK.TabIndex = 12
        '
        'txtED6_1_Lage
        '
        Me.txtED6_1_Lage.Fehlermeldung = Nothing
        Me.txtED6_1_Lage.HideValueByDisabling = True
        Me.txtED6_1_Lage.IsError = False
        Me.txtED6_1_Lage.IsPflichtfeld = False
        Me.txtED6_1_Lage.IsReadOnly = False
        Me.txtED6_1_Lage.KillValueByDisabling = False
        Me.txtED6_1_Lage.Location = New System.Drawing.Point(514, 111)
        Me.txtED6_1_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED6_1_Lage.Name = "txtED6_1_Lage"
        Me.txtED6_1_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_1_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6_1_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED6_1_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6_1_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_1_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_1_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6_1_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6_1_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6_1_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6_1_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6_1_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_1_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_1_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6_1_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6_1_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED6_1_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_1_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_1_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6_1_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6_1_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6_1_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6_1_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6_1_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_1_Lage.Properties.AutoHeight = False
        Me.txtED6_1_Lage.Properties.BorderStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.txtED6_1_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6_1_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6_1_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED6_1_Lage.TabIndex = 11
        '
        'txtED6_1_Anz
        '
        Me.txtED6_1_Anz.Fehlermeldung = Nothing
        Me.txtED6_1_Anz.HideValueByDisabling = True
        Me.txtED6_1_Anz.IsError = False
        Me.txtED6_1_Anz.IsPflichtfeld = False
        Me.txtED6_1_Anz.IsReadOnly = False
        Me.txtED6_1_Anz.KillValueByDisabling = False
        Me.txtED6_1_Anz.Location = New System.Drawing.Point(467, 111)
        Me.txtED6_1_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED6_1_Anz.Name = "txtED6_1_Anz"
        Me.txtED6_1_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_1_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6_1_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED6_1_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6_1_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_1_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_1_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6_1_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6_1_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6_1_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6_1_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6_1_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = CType(2, DevExpress.Utils.VertAlignment)
        Me.txtED6_1_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_1_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6_1_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6_1_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
    End Sub
End Class

Partial Class panelFragebogenFE
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'optFB_Frage12
        '
        Me.optFB_Frage12.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage12.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage12.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage12.TabIndex = 58
        '
        'lblFB_Frage8_1
        '
        Me.lblFB_Frage8_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage8_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage8_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage8_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage8_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage8_1.Location = New System.Drawing.Point(27, 621)
        Me.lblFB_Frage8_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage8_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage8_1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage8_1.Name = "lblFB_Frage8_1"
        Me.lblFB_Frage8_1.Size = New System.Drawing.Size(153, 14)
        Me.lblFB_Frage8_1.TabIndex = 40
        Me.lblFB_Frage8_1.Text = "Wenn mehrere, welche?"
        '
        'lblFB_Frage12
        '
        Me.lblFB_Frage12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage12.Location = New System.Drawing.Point(12, 909)
        Me.lblFB_Frage12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage12.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage12.Name = "lblFB_Frage12"
        Me.lblFB_Frage12.Size = New System.Drawing.Size(370, 28)
        Me.lblFB_Frage12.TabIndex = 57
        Me.lblFB_Frage12.Text = "9. Sind behördlichen Auflagen zu erfüllen (z.B. Bauaufsicht, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    G" & _
            "ewerbeaufsicht)?"
        '
        'optFB_Frage13
        '
        Me.optFB_Frage13.Location = New System.Drawing.Point(467, 979)
        Me.optFB_Frage13.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage13.Name = "optFB_Frage13"
        Me.optFB_Frage13.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage13.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage13.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage13.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage13.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage13.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage13.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage13.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage13.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage13.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage13.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage13.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage13.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage13.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage13.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage13.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage13.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage13.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage13.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage13.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage13.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage13.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage13.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage13.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Gut"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Angemessen"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Unzureichend")})
        Me.optFB_Frage13.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage13.Size = New System.Drawing.Size(133, 69)
        Me.optFB_Frage13.TabIndex = 62
        '
        'optFB_Frage17
        '
        Me.optFB_Frage17.Location = New System.Drawing.Point(467, 1215)
        Me.optFB_Frage17.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage17.Name = "optFB_Frage17"
        Me.optFB_Frage17.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage17.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage17.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage17.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage17.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage17.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage17.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage17.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage17.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage17.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage17.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage17.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage17.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage17.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage17.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage17.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage17.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage17.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage17.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage17.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage17.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage17.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage17.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage17.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage17.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage17.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage17.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage17.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage17.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage17.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage17.TabIndex = 72
        '
        'txtFB_Frage16_1
        '
        Me.txtFB_Frage16_1.Enabled = False
        Me.txtFB_Frage16_1.Fehlermeldung = Nothing
        Me.txtFB_Frage16_1.HideValueByDisabling = True
        Me.txtFB_Frage16_1.IsError = False
        Me.txtFB_Frage16_1.IsPflichtfeld = False
        Me.txtFB_Frage16_1.IsReadOnly = False
        Me.txtFB_Frage16_1.KillValueByDisabling = False
        Me.txtFB_Frage16_1.Location = New System.Drawing.Point(467, 1176)
        Me.txtFB_Frage16_1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage16_1.Name = "txtFB_Frage16_1"
        Me.txtFB_Frage16_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage16_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage16_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage16_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage16_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage16_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage16_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage16_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage16_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage16_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage16_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage16_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage16_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage16_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage16_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage16_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage16_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage16_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage16_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage16_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage16_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage16_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage16_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage16_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage16_1.Properties.AutoHeight = False
        Me.txtFB_Frage16_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage16_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage16_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage16_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_Frage16_1.TabIndex = 70
        '
        'txtFB_Frage17_1
        '
        Me.txtFB_Frage17_1.Enabled = False
        Me.txtFB_Frage17_1.Fehlermeldung = Nothing
        Me.txtFB_Frage17_1.HideValueByDisabling = True
        Me.txtFB_Frage17_1.IsError = False
        Me.txtFB_Frage17_1.IsPflichtfeld = False
        Me.txtFB_Frage17_1.IsReadOnly = False
        Me.txtFB_Frage17_1.KillValueByDisabling = False
        Me.txtFB_Frage17_1.Location = New System.Drawing.Point(467, 1248)
        Me.txtFB_Frage17_1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage17_1.Name = "txtFB_Frage17_1"
        Me.txtFB_Frage17_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage17_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage17_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage17_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage17_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage17_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage17_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage17_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage17_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage17_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage17_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage17_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage17_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17_1.Properties.AutoHeight = False
        Me.txtFB_Frage17_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage17_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage17_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage17_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_Frage17_1.TabIndex = 74
        '
        'txtFB_Frage17_2
        '
        Me.txtFB_Frage17_2.Enabled = False
        Me.txtFB_Frage17_2.Fehlermeldung = Nothing
        Me.txtFB_Frage17_2.HideValueByDisabling = True
        Me.txtFB_Frage17_2.IsError = False
        Me.txtFB_Frage17_2.IsPflichtfeld = False
        Me.txtFB_Frage17_2.IsReadOnly = False
        Me.txtFB_Frage17_2.KillValueByDisabling = False
        Me.txtFB_Frage17_2.Location = New System.Drawing.Point(467, 1281)
        Me.txtFB_Frage17_2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage17_2.Name = "txtFB_Frage17_2"
        Me.txtFB_Frage17_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17_2.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage17_2.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage17_2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Frage17_2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Frage17_2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17_2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage17_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage17_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage17_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage17_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage17_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage17_2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17_2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage17_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage17_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage17_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage17_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17_2.Properties.AutoHeight = False
        Me.txtFB_Frage17_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage17_2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage17_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage17_2.Size = New System.Drawing.Size(53, 25)
        Me.txtFB_Frage17_2.TabIndex = 76
        '
        'lblFB_Frage17_1
        '
        Me.lblFB_Frage17_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage17_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage17_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage17_1.Location = New System.Drawing.Point(36, 1250)
        Me.lblFB_Frage17_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17_1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage17_1.Name = "lblFB_Frage17_1"
        Me.lblFB_Frage17_1.Size = New System.Drawing.Size(112, 14)
        Me.lblFB_Frage17_1.TabIndex = 73
        Me.lblFB_Frage17_1.Text = "Wenn ja, welche?"
        '
        'unitFB_Frage17_2
        '
        Me.unitFB_Frage17_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Frage17_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Frage17_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Frage17_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFB_Frage17_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.unitFB_Frage17_2.Location = New System.Drawing.Point(523, 1286)
        Me.unitFB_Frage17_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Frage17_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Frage17_2.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitFB_Frage17_2.Name = "unitFB_Frage17_2"
        Me.unitFB_Frage17_2.Size = New System.Drawing.Size(13, 14)
        Me.unitFB_Frage17_2.TabIndex = 77
        Me.unitFB_Frage17_2.Text = "%"
        '
        'lblFB_Frage17_2
        '
        Me.lblFB_Frage17_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage17_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage17_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage17_2.Location = New System.Drawing.Point(36, 1286)
        Me.lblFB_Frage17_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17_2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage17_2.Name = "lblFB_Frage17_2"
        Me.lblFB_Frage17_2.Size = New System.Drawing.Size(415, 14)
        Me.lblFB_Frage17_2.TabIndex = 75
        Me.lblFB_Frage17_2.Text = "Wenn ja, zu wieviel Prozent ist eine Betriebsfortführung  möglich?"
        '
        'lblFB_Frage17
        '
        Me.lblFB_Frage17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage17.Location = New System.Drawing.Point(12, 1220)
        Me.lblFB_Frage17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage17.Name = "lblFB_Frage17"
        Me.lblFB_Frage17.Size = New System.Drawing.Size(334, 14)
        Me.lblFB_Frage17.TabIndex = 71
        Me.lblFB_Frage17.Text = "14. Bestehen Ausweichmöglichkeiten im Schadenfall?"
        '
        'optFB_Frage16
        '
        Me.optFB_Frage16.Location = New System.Drawing.Point(467, 1140)
        Me.optFB_Frage16.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage16.Name = "optFB_Frage16"
        Me.optFB_Frage16.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage16.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage16.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage16.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage16.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage16.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage16.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage16.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage16.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage16.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage16.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage16.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage16.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage16.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage16.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage16.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage16.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage16.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage16.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage16.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage16.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage16.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage16.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage16.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage16.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage16.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage16.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage16.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage16.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage16.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage16.TabIndex = 68
        '
        'lblFB_Frage16
        '
        Me.lblFB_Frage16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage16.Location = New System.Drawing.Point(12, 1145)
        Me.lblFB_Frage16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage16.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage16.Name = "lblFB_Frage16"
        Me.lblFB_Frage16.Size = New System.Drawing.Size(385, 28)
        Me.lblFB_Frage16.TabIndex = 67
        Me.lblFB_Frage16.Text = "13. Bestehen außergewöhnlichen Lieferfristen für Maschinen, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      Ersatzteil" & _
            "e und Vorräte?"
        '
        'lblFB_Frage16_1
        '
        Me.lblFB_Frage16_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage16_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage16_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage16_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage16_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage16_1.Location = New System.Drawing.Point(36, 1181)
        Me.lblFB_Frage16_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage16_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage16_1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage16_1.Name = "lblFB_Frage16_1"
        Me.lblFB_Frage16_1.Size = New System.Drawing.Size(112, 14)
        Me.lblFB_Frage16_1.TabIndex = 69
        Me.lblFB_Frage16_1.Text = "Wenn ja, welche?"
        '
        'optFB_Frage15
        '
        Me.optFB_Frage15.Location = New System.Drawing.Point(467, 1101)
        Me.optFB_Frage15.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage15.Name = "optFB_Frage15"
        Me.optFB_Frage15.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage15.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage15.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage15.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage15.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage15.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage15.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage15.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage15.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage15.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage15.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage15.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage15.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage15.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage15.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage15.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage15.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage15.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage15.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage15.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage15.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage15.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage15.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage15.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage15.TabIndex = 66
        '
        'lblFB_Frage15
        '
        Me.lblFB_Frage15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage15.Location = New System.Drawing.Point(12, 1106)
        Me.lblFB_Frage15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage15.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage15.Name = "lblFB_Frage15"
        Me.lblFB_Frage15.Size = New System.Drawing.Size(280, 14)
        Me.lblFB_Frage15.TabIndex = 65
        Me.lblFB_Frage15.Text = "12. Handelt es sich um einen Saisonbetrieb?"
        '
        'optFB_Frage14
        '
        Me.optFB_Frage14.Location = New System.Drawing.Point(467, 1062)
        Me.optFB_Frage14.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage14.Name = "optFB_Frage14"
        Me.optFB_Frage14.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage14.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage14.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage14.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage14.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage14.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage14.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage14.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage14.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage14.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage14.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage14.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage14.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage14.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage14.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage14.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage14.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage14.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    End Sub

End Class

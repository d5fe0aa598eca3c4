Partial Class panelFragebogenFE
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'optFB_Frage9
        '
        Me.optFB_Frage9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage9.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage9.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage9.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Berufsfeuerwehr", "Berufsfeuerwehr"), New DevExpress.XtraEditors.Controls.RadioGroupItem("freiwillige Feuerwehr", "Freiwillige Feuerwehr")})
        Me.optFB_Frage9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage9.Size = New System.Drawing.Size(466, 25)
        Me.optFB_Frage9.TabIndex = 43
        '
        'lblFB_Frage19
        '
        Me.lblFB_Frage19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage19.Location = New System.Drawing.Point(12, 1422)
        Me.lblFB_Frage19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage19.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage19.Name = "lblFB_Frage19"
        Me.lblFB_Frage19.Size = New System.Drawing.Size(332, 14)
        Me.lblFB_Frage19.TabIndex = 96
        Me.lblFB_Frage19.Text = "17. Wahrscheinlicher Höchstschaden (PML) Feuer-BU"
        '
        'optFB_Frage11_2
        '
        Me.optFB_Frage11_2.Enabled = False
        Me.optFB_Frage11_2.Location = New System.Drawing.Point(467, 799)
        Me.optFB_Frage11_2.Margin = New System.Windows.Forms.Padding(4)
        Me.optFB_Frage11_2.Name = "optFB_Frage11_2"
        Me.optFB_Frage11_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage11_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_2.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage11_2.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage11_2.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage11_2.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage11_2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage11_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage11_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage11_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage11_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage11_2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage11_2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage11_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage11_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage11_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage11_2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1 Jahr", "1 Jahr"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2 Jahre", "2 Jahre")})
        Me.optFB_Frage11_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage11_2.Size = New System.Drawing.Size(206, 25)
        Me.optFB_Frage11_2.TabIndex = 52
        '
        'optFB_Frage11_1
        '
        Me.optFB_Frage11_1.Enabled = False
        Me.optFB_Frage11_1.Location = New System.Drawing.Point(467, 766)
        Me.optFB_Frage11_1.Margin = New System.Windows.Forms.Padding(4)
        Me.optFB_Frage11_1.Name = "optFB_Frage11_1"
        Me.optFB_Frage11_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage11_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_1.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage11_1.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage11_1.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage11_1.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage11_1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage11_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage11_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage11_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage11_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage11_1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage11_1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage11_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage11_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage11_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage11_1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("VdS", "VdS"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Fachfirma", "Fachfirma")})
        Me.optFB_Frage11_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage11_1.Size = New System.Drawing.Size(206, 25)
        Me.optFB_Frage11_1.TabIndex = 50
        '
        'unitFB_Frage18
        '
        Me.unitFB_Frage18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Frage18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Frage18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Frage18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitFB_Frage18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitFB_Frage18.Location = New System.Drawing.Point(523, 1383)
        Me.unitFB_Frage18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Frage18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Frage18.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitFB_Frage18.Name = "unitFB_Frage18"
        Me.unitFB_Frage18.Size = New System.Drawing.Size(13, 14)
        Me.unitFB_Frage18.TabIndex = 93
        Me.unitFB_Frage18.Text = "%"
        '
        'txtFB_Frage18
        '
        Me.txtFB_Frage18.Fehlermeldung = Nothing
        Me.txtFB_Frage18.HideValueByDisabling = True
        Me.txtFB_Frage18.IsError = False
        Me.txtFB_Frage18.IsPflichtfeld = False
        Me.txtFB_Frage18.IsReadOnly = False
        Me.txtFB_Frage18.KillValueByDisabling = False
        Me.txtFB_Frage18.Location = New System.Drawing.Point(467, 1378)
        Me.txtFB_Frage18.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.txtFB_Frage18.Name = "txtFB_Frage18"
        Me.txtFB_Frage18.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage18.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage18.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage18.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage18.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Frage18.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Frage18.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage18.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage18.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage18.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage18.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage18.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage18.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage18.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage18.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage18.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage18.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage18.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage18.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage18.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage18.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage18.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage18.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage18.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage18.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage18.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage18.Properties.AutoHeight = False
        Me.txtFB_Frage18.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage18.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage18.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage18.Size = New System.Drawing.Size(53, 25)
        Me.txtFB_Frage18.TabIndex = 92
        '
        'lblFB_Frage18
        '
        Me.lblFB_Frage18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage18.Location = New System.Drawing.Point(12, 1383)
        Me.lblFB_Frage18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage18.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage18.Name = "lblFB_Frage18"
        Me.lblFB_Frage18.Size = New System.Drawing.Size(310, 14)
        Me.lblFB_Frage18.TabIndex = 91
        Me.lblFB_Frage18.Text = "16. Wahrscheinlicher Höchstschaden (PML) Feuer "
        '
        'txtFB_Frage6_2
        '
        Me.txtFB_Frage6_2.Enabled = False
        Me.txtFB_Frage6_2.Fehlermeldung = Nothing
        Me.txtFB_Frage6_2.HideValueByDisabling = True
        Me.txtFB_Frage6_2.IsError = False
        Me.txtFB_Frage6_2.IsPflichtfeld = False
        Me.txtFB_Frage6_2.IsReadOnly = False
        Me.txtFB_Frage6_2.KillValueByDisabling = False
        Me.txtFB_Frage6_2.Location = New System.Drawing.Point(467, 346)
        Me.txtFB_Frage6_2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage6_2.Name = "txtFB_Frage6_2"
        Me.txtFB_Frage6_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage6_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage6_2.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage6_2.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage6_2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage6_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage6_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage6_2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage6_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage6_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage6_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage6_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage6_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage6_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage6_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage6_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage6_2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage6_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage6_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage6_2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage6_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage6_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage6_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage6_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage6_2.Properties.AutoHeight = False
        Me.txtFB_Frage6_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage6_2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage6_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage6_2.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_Frage6_2.TabIndex = 27
        '
        'lblFB_Frage20
        '
        Me.lblFB_Frage20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage20.Location = New System.Drawing.Point(12, 1460)
        Me.lblFB_Frage20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage20.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage20.Name = "lblFB_Frage20"
        Me.lblFB_Frage20.Size = New System.Drawing.Size(334, 14)
        Me.lblFB_Frage20.TabIndex = 104
        Me.lblFB_Frage20.Text = "18. Beurteilung des Risikos und Zeichnungsvorschlag"
        '
        'txtFB_Frage20
        '
        Me.txtFB_Frage20.Location = New System.Drawing.Point(467, 1456)
        Me.txtFB_Frage20.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.txtFB_Frage20.Name = "txtFB_Frage20"
        Me.txtFB_Frage20.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Frage20.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage20.Size = New System.Drawing.Size(466, 118)
        Me.txtFB_Frage20.TabIndex = 105
        '
        'lblFB_Frage6_4
        '
        Me.lblFB_Frage6_4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage6_4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage6_4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage6_4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage6_4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage6_4.Location = New System.Drawing.Point(27, 420)
        Me.lblFB_Frage6_4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage6_4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage6_4.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage6_4.Name = "lblFB_Frage6_4"
        Me.lblFB_Frage6_4.Size = New System.Drawing.Size(380, 14)
        Me.lblFB_Frage6_4.TabIndex = 30
        Me.lblFB_Frage6_4.Text = "Wenn ja, ist Abnahmezeugnis/Installationsattest beigefügt?"
        '
        'lblFB_Frage6_3
        '
        Me.lblFB_Frage6_3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage6_3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage6_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage6_3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage6_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage6_3.Location = New System.Drawing.Point(27, 387)
        Me.lblFB_Frage6_3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage6_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage6_3.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage6_3.Name = "lblFB_Frage6_3"
        Me.lblFB_Frage6_3.Size = New System.Drawing.Size(327, 14)
        Me.lblFB_Frage6_3.TabIndex = 28
        Me.lblFB_Frage6_3.Text = "Wenn ja, wann wurde die Anlage zuletzt überprüft?"
        '
        'optFB_Frage8
        '
        Me.optFB_Frage8.Location = New System.Drawing.Point(467, 560)
        Me.optFB_Frage8.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage8.Name = "optFB_Frage8"
        Me.optFB_Frage8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage8.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage8.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage8.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage8.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage8.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage8.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage8.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage8.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage8.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("keine", "keine"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Feuerlöscher", "Feuerlöscher"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Sprinkleranlagen", "Sprinkleranlagen"), New DevExpress.XtraEditors.Controls.RadioGroupItem("mehrere", "mehrere")})
        Me.optFB_Frage8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage8.Size = New System.Drawing.Size(466, 48)
        Me.optFB_Frage8.TabIndex = 39
        '
        'txtFB_Frage8_1
        '
        Me.txtFB_Frage8_1.Enabled = False
        Me.txtFB_Frage8_1.Fehlermeldung = Nothing
        Me.txtFB_Frage8_1.HideValueByDisabling = True
        Me.txtFB_Frage8_1.IsError = False
        Me.txtFB_Frage8_1.IsPflichtfeld = False
        Me.txtFB_Frage8_1.IsReadOnly = False
        Me.txtFB_Frage8_1.KillValueByDisabling = False
        Me.txtFB_Frage8_1.Location = New System.Drawing.Point(467, 616)
        Me.txtFB_Frage8_1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage8_1.Name = "txtFB_Frage8_1"
        Me.txtFB_Frage8_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage8_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage8_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage8_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage8_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage8_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage8_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage8_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage8_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage8_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage8_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage8_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage8_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage8_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage8_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage8_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage8_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage8_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage8_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage8_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage8_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage8_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage8_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage8_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage8_1.Properties.AutoHeight = False
        Me.txtFB_Frage8_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage8_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage8_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage8_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_Frage8_1.TabIndex = 41
        '
        'txtFB_Frage10
        '
        Me.txtFB_Frage10.Fehlermeldung = Nothing
        Me.txtFB_Frage10.HideValueByDisabling = True
        Me.txtFB_Frage10.IsError = False
        Me.txtFB_Frage10.IsPflichtfeld = False
        Me.txtFB_Frage10.IsReadOnly = False
        Me.txtFB_Frage10.KillValueByDisabling = False
        Me.txtFB_Frage10.Location = New System.Drawing.Point(467, 694)
        Me.txtFB_Frage10.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.txtFB_Frage10.Name = "txtFB_Frage10"
        Me.txtFB_Frage10.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage10.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage10.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage10.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Frage10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Frage10.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage10.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage10.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage10.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage10.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage10.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage10.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage10.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage10.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage10.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage10.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage10.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage10.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage10.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage10.Properties.AutoHeight = False
        Me.txtFB_Frage10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage10.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage10.Size = New System.Drawing.Size(40, 25)
        Me.txtFB_Frage10.TabIndex = 45
        '
        'lblFB_Frage11_2
        '
        Me.lblFB_Frage11_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage11_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage11_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage11_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage11_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage11_2.Location = New System.Drawing.Point(27, 804)
        Me.lblFB_Frage11_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage11_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage11_2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage11_2.Name = "lblFB_Frage11_2"
        Me.lblFB_Frage11_2.Size = New System.Drawing.Size(238, 14)
        Me.lblFB_Frage11_2.TabIndex = 51
        Me.lblFB_Frage11_2.Text = "Wenn ja, in welchem (Prüf-) Intervall?"
        '
        'optFB_Frage12
        '
        Me.optFB_Frage12.Location = New System.Drawing.Point(467, 904)
        Me.optFB_Frage12.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage12.Name = "optFB_Frage12"
        Me.optFB_Frage12.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage12.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage12.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage12.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage12.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage12.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage12.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage12.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage12.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage12.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage12.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage12.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage12.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage12.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage12.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage12.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage12.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage12.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage12.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage12.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage12.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage12.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage12.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    End Sub

End Class

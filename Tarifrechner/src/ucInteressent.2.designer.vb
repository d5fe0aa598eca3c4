Partial Class ucInteressent
    Inherits System.Windows.Forms.UserControl

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInteressent))
        '
        'optEinzugsermaechtigung
        '
        Me.optEinzugsermaechtigung.Name = "optEinzugsermaechtigung"
        Me.optEinzugsermaechtigung.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optEinzugsermaechtigung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optEinzugsermaechtigung.Properties.Appearance.Options.UseBackColor = True
        Me.optEinzugsermaechtigung.Properties.Appearance.Options.UseFont = True
        Me.optEinzugsermaechtigung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optEinzugsermaechtigung.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optEinzugsermaechtigung.Size = New System.Drawing.Size(100, 25)
        Me.optEinzugsermaechtigung.TabIndex = 5
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox3.TabIndex = 19
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'lblBeitragszahler
        '
        Me.lblBeitragszahler.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBeitragszahler.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragszahler.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragszahler.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBeitragszahler.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBeitragszahler.Location = New System.Drawing.Point(17, 37)
        Me.lblBeitragszahler.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragszahler.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragszahler.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBeitragszahler.Name = "lblBeitragszahler"
        Me.lblBeitragszahler.Size = New System.Drawing.Size(195, 16)
        Me.lblBeitragszahler.TabIndex = 0
        Me.lblBeitragszahler.Text = "Beitragszahler ist"
        '
        'lblEinzugsermaechtigung
        '
        Me.lblEinzugsermaechtigung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblEinzugsermaechtigung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEinzugsermaechtigung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEinzugsermaechtigung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblEinzugsermaechtigung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEinzugsermaechtigung.Location = New System.Drawing.Point(17, 95)
        Me.lblEinzugsermaechtigung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblEinzugsermaechtigung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEinzugsermaechtigung.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblEinzugsermaechtigung.Name = "lblEinzugsermaechtigung"
        Me.lblEinzugsermaechtigung.Size = New System.Drawing.Size(195, 16)
        Me.lblEinzugsermaechtigung.TabIndex = 4
        Me.lblEinzugsermaechtigung.Text = "SEPA - Lastschriftmandat"
        '
        'grp03Kommunikation
        '
        Me.grp03Kommunikation.AktivesPanel = True
        Me.grp03Kommunikation.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp03Kommunikation.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp03Kommunikation.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03Kommunikation.Appearance.Options.UseBackColor = True
        Me.grp03Kommunikation.Appearance.Options.UseBorderColor = True
        Me.grp03Kommunikation.Appearance.Options.UseFont = True
        Me.grp03Kommunikation.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03Kommunikation.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp03Kommunikation.AppearanceCaption.Options.UseFont = True
        Me.grp03Kommunikation.AppearanceCaption.Options.UseForeColor = True
        Me.grp03Kommunikation.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03Kommunikation.Controls.Add(Me.suffixMail)
        Me.grp03Kommunikation.Controls.Add(Me.txtMail)
        Me.grp03Kommunikation.Controls.Add(Me.suffixMobil)
        Me.grp03Kommunikation.Controls.Add(Me.suffixTelefon)
        Me.grp03Kommunikation.Controls.Add(Me.txtMobil)
        Me.grp03Kommunikation.Controls.Add(Me.PictureBox2)
        Me.grp03Kommunikation.Controls.Add(Me.txtTelefon)
        Me.grp03Kommunikation.Controls.Add(Me.lblTelefon)
        Me.grp03Kommunikation.Controls.Add(Me.lblMobil)
        Me.grp03Kommunikation.Controls.Add(Me.lblMail)
        Me.grp03Kommunikation.FireScrollEventOnMouseWheel = True
        Me.grp03Kommunikation.Label = "Kommunikationsdaten"
        Me.grp03Kommunikation.Location = New System.Drawing.Point(0, 637)
        Me.grp03Kommunikation.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03Kommunikation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03Kommunikation.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03Kommunikation.Name = "grp03Kommunikation"
        Me.grp03Kommunikation.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03Kommunikation.Size = New System.Drawing.Size(944, 137)
        Me.grp03Kommunikation.TabIndex = 2
        '
        'suffixMail
        '
        Me.suffixMail.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixMail.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixMail.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixMail.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixMail.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixMail.Location = New System.Drawing.Point(485, 103)
        Me.suffixMail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixMail.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixMail.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.suffixMail.Name = "suffixMail"
        Me.suffixMail.Size = New System.Drawing.Size(120, 14)
        Me.suffixMail.TabIndex = 8
        Me.suffixMail.Text = "(z.B. test@gmx.de)"
        '
        'txtMail
        '
        Me.txtMail.EditValue = ""
        Me.txtMail.Fehlermeldung = Nothing
        Me.txtMail.HideValueByDisabling = True
        Me.txtMail.IsError = False
        Me.txtMail.IsPflichtfeld = False
        Me.txtMail.IsReadOnly = False
        Me.txtMail.KillValueByDisabling = False
        Me.txtMail.Location = New System.Drawing.Point(226, 97)
        Me.txtMail.Margin = New System.Windows.Forms.Padding(4, 4, 10, 3)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtMail.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtMail.Properties.Appearance.Options.UseFont = True
        Me.txtMail.Properties.Appearance.Options.UseForeColor = True
        Me.txtMail.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtMail.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtMail.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtMail.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtMail.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtMail.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtMail.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtMail.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtMail.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtMail.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtMail.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtMail.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtMail.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtMail.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtMail.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtMail.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtMail.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtMail.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtMail.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtMail.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtMail.Properties.AutoHeight = False
        Me.txtMail.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtMail.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtMail.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMail.Properties.MaxLength = 80
        Me.txtMail.Size = New System.Drawing.Size(245, 25)
        Me.txtMail.TabIndex = 7
        '
        'suffixMobil
        '
        Me.suffixMobil.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixMobil.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixMobil.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixMobil.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixMobil.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixMobil.Location = New System.Drawing.Point(485, 71)
        Me.suffixMobil.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixMobil.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixMobil.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.suffixMobil.Name = "suffixMobil"
        Me.suffixMobil.Size = New System.Drawing.Size(138, 14)
        Me.suffixMobil.TabIndex = 5
        Me.suffixMobil.Text = "(z.B. 0176/12345678)"
        '
        'suffixTelefon
        '
        Me.suffixTelefon.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixTelefon.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixTelefon.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixTelefon.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixTelefon.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixTelefon.Location = New System.Drawing.Point(485, 39)
        Me.suffixTelefon.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixTelefon.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixTelefon.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.suffixTelefon.Name = "suffixTelefon"
        Me.suffixTelefon.Size = New System.Drawing.Size(106, 14)
        Me.suffixTelefon.TabIndex = 2
        Me.suffixTelefon.Text = "(z.B. 089/12346)"
        '
        'txtMobil
        '
        Me.txtMobil.Fehlermeldung = Nothing
        Me.txtMobil.HideValueByDisabling = True
        Me.txtMobil.IsError = False
        Me.txtMobil.IsPflichtfeld = False
        Me.txtMobil.IsReadOnly = False
        Me.txtMobil.KillValueByDisabling = False
        Me.txtMobil.Location = New System.Drawing.Point(226, 65)
        Me.txtMobil.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtMobil.Name = "txtMobil"
        Me.txtMobil.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtMobil.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtMobil.Properties.Appearance.Options.UseFont = True
        Me.txtMobil.Properties.Appearance.Options.UseForeColor = True
        Me.txtMobil.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtMobil.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtMobil.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtMobil.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtMobil.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtMobil.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtMobil.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtMobil.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtMobil.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtMobil.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtMobil.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtMobil.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtMobil.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtMobil.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtMobil.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtMobil.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtMobil.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtMobil.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtMobil.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtMobil.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtMobil.Properties.AutoHeight = False
        Me.txtMobil.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtMobil.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtMobil.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMobil.Properties.MaxLength = 80
        Me.txtMobil.Size = New System.Drawing.Size(245, 25)
        Me.txtMobil.TabIndex = 4
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'txtTelefon
        '
        Me.txtTelefon.Fehlermeldung = Nothing
        Me.txtTelefon.HideValueByDisabling = True
        Me.txtTelefon.IsError = False
        Me.txtTelefon.IsPflichtfeld = False
        Me.txtTelefon.IsReadOnly = False
        Me.txtTelefon.KillValueByDisabling = False
        Me.txtTelefon.Location = New System.Drawing.Point(226, 33)
        Me.txtTelefon.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTelefon.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTelefon.Properties.Appearance.Options.UseFont = True
        Me.txtTelefon.Properties.Appearance.Options.UseForeColor = True
        Me.txtTelefon.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtTelefon.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTelefon.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtTelefon.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTelefon.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTelefon.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtTelefon.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTelefon.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTelefon.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTelefon.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtTelefon.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtTelefon.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtTelefon.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtTelefon.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTelefon.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtTelefon.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTelefon.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTelefon.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtTelefon.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTelefon.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTelefon.Properties.AutoHeight = False
        Me.txtTelefon.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtTelefon.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtTelefon.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTelefon.Properties.MaxLength = 80
        Me.txtTelefon.Size = New System.Drawing.Size(245, 25)
        Me.txtTelefon.TabIndex = 1
        '
        'lblTelefon
        '
        Me.lblTelefon.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblTelefon.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTelefon.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTelefon.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTelefon.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTelefon.Location = New System.Drawing.Point(17, 37)
        Me.lblTelefon.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblTelefon.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTelefon.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblTelefon.Name = "lblTelefon"
        Me.lblTelefon.Size = New System.Drawing.Size(195, 16)
        Me.lblTelefon.TabIndex = 0
        Me.lblTelefon.Text = "Telefonnummer"
        '
        'lblMobil
        '
        Me.lblMobil.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblMobil.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblMobil.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblMobil.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblMobil.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMobil.Location = New System.Drawing.Point(17, 69)
        Me.lblMobil.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblMobil.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMobil.Margin = New System.Windows.Forms.Padding(10, 18, 10, 8)
        Me.lblMobil.Name = "lblMobil"
        Me.lblMobil.Size = New System.Drawing.Size(195, 16)
        Me.lblMobil.TabIndex = 3
        Me.lblMobil.Text = "Mobilnummer"
        '
        'lblMail
        '
        Me.lblMail.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblMail.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblMail.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblMail.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblMail.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMail.Location = New System.Drawing.Point(17, 101)
        Me.lblMail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblMail.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMail.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(195, 16)
        Me.lblMail.TabIndex = 6
        Me.lblMail.Text = "E-Mail"
        '
        'grp02Hauptanschrift
        '
        Me.grp02Hauptanschrift.AktivesPanel = True
        Me.grp02Hauptanschrift.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp02Hauptanschrift.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp02Hauptanschrift.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02Hauptanschrift.Appearance.Options.UseBackColor = True
        Me.grp02Hauptanschrift.Appearance.Options.UseBorderColor = True
        Me.grp02Hauptanschrift.Appearance.Options.UseFont = True
        Me.grp02Hauptanschrift.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02Hauptanschrift.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp02Hauptanschrift.AppearanceCaption.Options.UseFont = True
        Me.grp02Hauptanschrift.AppearanceCaption.Options.UseForeColor = True
        Me.grp02Hauptanschrift.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02Hauptanschrift.Controls.Add(Me.txtLand)
        Me.grp02Hauptanschrift.Controls.Add(Me.txtPLZ)
        Me.grp02Hauptanschrift.Controls.Add(Me.txtAdresszusatz)
        Me.grp02Hauptanschrift.Controls.Add(Me.txtOrt)
        Me.grp02Hauptanschrift.Controls.Add(Me.PictureBox1)
        Me.grp02Hauptanschrift.Controls.Add(Me.txtStrasse)
        Me.grp02Hauptanschrift.Controls.Add(Me.lblStrasse)
        Me.grp02Hauptanschrift.Controls.Add(Me.lblAdresszusatz)
        Me.grp02Hauptanschrift.Controls.Add(Me.lblLand)
        Me.grp02Hauptanschrift.Controls.Add(Me.lblPLZOrt)
        Me.grp02Hauptanschrift.FireScrollEventOnMouseWheel = True
        Me.grp02Hauptanschrift.Label = "Hauptanschrift"
        Me.grp02Hauptanschrift.Location = New System.Drawing.Point(0, 458)
        Me.grp02Hauptanschrift.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02Hauptanschrift.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02Hauptanschrift.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02Hauptanschrift.Name = "grp02Hauptanschrift"
        Me.grp02Hauptanschrift.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02Hauptanschrift.Size = New System.Drawing.Size(944, 169)
        Me.grp02Hauptanschrift.TabIndex = 1
        '
        'txtLand
        '
        Me.txtLand.EditValue = "Deutschland"
        Me.txtLand.Fehlermeldung = Nothing
        Me.txtLand.HideValueByDisabling = True
        Me.txtLand.IsError = False
        Me.txtLand.IsPflichtfeld = False
        Me.txtLand.IsReadOnly = True
        Me.txtLand.KillValueByDisabling = False
        Me.txtLand.Location = New System.Drawing.Point(226, 129)
        Me.txtLand.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtLand.Name = "txtLand"
        Me.txtLand.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtLand.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLand.Properties.Appearance.Options.UseFont = True
        Me.txtLand.Properties.Appearance.Options.UseForeColor = True
        Me.txtLand.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtLand.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtLand.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtLand.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtLand.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtLand.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtLand.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtLand.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtLand.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtLand.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtLand.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtLand.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtLand.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtLand.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtLand.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtLand.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtLand.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtLand.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtLand.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtLand.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtLand.Properties.AutoHeight = False
        Me.txtLand.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtLand.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtLand.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtLand.Properties.MaxLength = 80
        Me.txtLand.Properties.ReadOnly = True
        Me.txtLand.Size = New System.Drawing.Size(245, 25)
        Me.txtLand.TabIndex = 8
        Me.txtLand.TabStop = False
        '
        'txtPLZ
        '
        Me.txtPLZ.EditValue = ""
        Me.txtPLZ.Fehlermeldung = Nothing
        Me.txtPLZ.HideValueByDisabling = True
        Me.txtPLZ.IsError = False
        Me.txtPLZ.IsPflichtfeld = False
        Me.txtPLZ.IsReadOnly = False
        Me.txtPLZ.KillValueByDisabling = False
        Me.txtPLZ.Location = New System.Drawing.Point(226, 97)
        Me.txtPLZ.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.txtPLZ.Name = "txtPLZ"
        Me.txtPLZ.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtPLZ.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPLZ.Properties.Appearance.Options.UseFont = True
        Me.txtPLZ.Properties.Appearance.Options.UseForeColor = True
        Me.txtPLZ.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtPLZ.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtPLZ.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtPLZ.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtPLZ.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPLZ.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtPLZ.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtPLZ.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtPLZ.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtPLZ.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtPLZ.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPLZ.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtPLZ.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtPLZ.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtPLZ.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtPLZ.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPLZ.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPLZ.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtPLZ.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPLZ.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtPLZ.Properties.AutoHeight = False
        Me.txtPLZ.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtPLZ.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtPLZ.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPLZ.Properties.MaxLength = 5
        Me.txtPLZ.Size = New System.Drawing.Size(53, 25)
        Me.txtPLZ.TabIndex = 5
        '
        'txtAdresszusatz
        '
        Me.txtAdresszusatz.Fehlermeldung = Nothing
        Me.txtAdresszusatz.HideValueByDisabling = True
        Me.txtAdresszusatz.IsError = False
        Me.txtAdresszusatz.IsPflichtfeld = False
        Me.txtAdresszusatz.IsReadOnly = False
        Me.txtAdresszusatz.KillValueByDisabling = False
        Me.txtAdresszusatz.Location = New System.Drawing.Point(226, 65)
        Me.txtAdresszusatz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtAdresszusatz.Name = "txtAdresszusatz"
        Me.txtAdresszusatz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAdresszusatz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAdresszusatz.Properties.Appearance.Options.UseFont = True
        Me.txtAdresszusatz.Properties.Appearance.Options.UseForeColor = True
        Me.txtAdresszusatz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtAdresszusatz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAdresszusatz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAdresszusatz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAdresszusatz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtAdresszusatz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAdresszusatz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtAdresszusatz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAdresszusatz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAdresszusatz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtAdresszusatz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtAdresszusatz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtAdresszusatz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAdresszusatz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAdresszusatz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtAdresszusatz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAdresszusatz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAdresszusatz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtAdresszusatz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAdresszusatz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAdresszusatz.Properties.AutoHeight = False
        Me.txtAdresszusatz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtAdresszusatz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtAdresszusatz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAdresszusatz.Properties.MaxLength = 80
        Me.txtAdresszusatz.Size = New System.Drawing.Size(245, 25)
        Me.txtAdresszusatz.TabIndex = 3
        '
        'txtOrt
        '
        Me.txtOrt.EditValue = ""
        Me.txtOrt.Fehlermeldung = Nothing
        Me.txtOrt.HideValueByDisabling = True
        Me.txtOrt.IsError = False
        Me.txtOrt.IsPflichtfeld = False
        Me.txtOrt.IsReadOnly = False
        Me.txtOrt.KillValueByDisabling = False
        Me.txtOrt.Location = New System.Drawing.Point(287, 97)
        Me.txtOrt.Margin = New System.Windows.Forms.Padding(4, 4, 10, 3)
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtOrt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtOrt.Properties.Appearance.Options.UseFont = True
        Me.txtOrt.Properties.Appearance.Options.UseForeColor = True
        Me.txtOrt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtOrt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtOrt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtOrt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtOrt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtOrt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtOrt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtOrt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtOrt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtOrt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtOrt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtOrt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtOrt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtOrt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtOrt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtOrt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtOrt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtOrt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtOrt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtOrt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtOrt.Properties.AutoHeight = False
        Me.txtOrt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtOrt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtOrt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtOrt.Properties.MaxLength = 80
    End Sub

End Class

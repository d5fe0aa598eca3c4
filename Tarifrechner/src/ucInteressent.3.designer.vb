Partial Class ucInteressent
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInteressent))
        Me.txtOrt.Size = New System.Drawing.Size(184, 25)
        Me.txtOrt.TabIndex = 6
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'txtStrasse
        '
        Me.txtStrasse.Fehlermeldung = Nothing
        Me.txtStrasse.HideValueByDisabling = True
        Me.txtStrasse.IsError = False
        Me.txtStrasse.IsPflichtfeld = False
        Me.txtStrasse.IsReadOnly = False
        Me.txtStrasse.KillValueByDisabling = False
        Me.txtStrasse.Location = New System.Drawing.Point(226, 33)
        Me.txtStrasse.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtStrasse.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtStrasse.Properties.Appearance.Options.UseFont = True
        Me.txtStrasse.Properties.Appearance.Options.UseForeColor = True
        Me.txtStrasse.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtStrasse.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtStrasse.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtStrasse.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtStrasse.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtStrasse.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtStrasse.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtStrasse.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtStrasse.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtStrasse.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtStrasse.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtStrasse.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtStrasse.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtStrasse.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtStrasse.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtStrasse.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtStrasse.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtStrasse.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtStrasse.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtStrasse.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtStrasse.Properties.AutoHeight = False
        Me.txtStrasse.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtStrasse.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtStrasse.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtStrasse.Properties.MaxLength = 80
        Me.txtStrasse.Size = New System.Drawing.Size(245, 25)
        Me.txtStrasse.TabIndex = 1
        '
        'lblStrasse
        '
        Me.lblStrasse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblStrasse.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblStrasse.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblStrasse.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblStrasse.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblStrasse.Location = New System.Drawing.Point(17, 37)
        Me.lblStrasse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblStrasse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblStrasse.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(195, 16)
        Me.lblStrasse.TabIndex = 0
        Me.lblStrasse.Text = "Straße, Hausnummer"
        '
        'lblAdresszusatz
        '
        Me.lblAdresszusatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblAdresszusatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAdresszusatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAdresszusatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblAdresszusatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAdresszusatz.Location = New System.Drawing.Point(17, 69)
        Me.lblAdresszusatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAdresszusatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAdresszusatz.Margin = New System.Windows.Forms.Padding(10, 18, 10, 8)
        Me.lblAdresszusatz.Name = "lblAdresszusatz"
        Me.lblAdresszusatz.Size = New System.Drawing.Size(195, 16)
        Me.lblAdresszusatz.TabIndex = 2
        Me.lblAdresszusatz.Text = "Adresszusatz"
        '
        'lblLand
        '
        Me.lblLand.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblLand.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblLand.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLand.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblLand.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLand.Location = New System.Drawing.Point(17, 133)
        Me.lblLand.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblLand.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblLand.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblLand.Name = "lblLand"
        Me.lblLand.Size = New System.Drawing.Size(195, 16)
        Me.lblLand.TabIndex = 7
        Me.lblLand.Text = "Land"
        '
        'lblPLZOrt
        '
        Me.lblPLZOrt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblPLZOrt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPLZOrt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPLZOrt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblPLZOrt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPLZOrt.Location = New System.Drawing.Point(17, 101)
        Me.lblPLZOrt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblPLZOrt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPLZOrt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblPLZOrt.Name = "lblPLZOrt"
        Me.lblPLZOrt.Size = New System.Drawing.Size(195, 16)
        Me.lblPLZOrt.TabIndex = 4
        Me.lblPLZOrt.Text = "Postleitzahl, Ort"
        '
        'grp01Interessent
        '
        Me.grp01Interessent.AktivesPanel = True
        Me.grp01Interessent.Appearance.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp01Interessent.Appearance.BorderColor = Global.Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp01Interessent.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01Interessent.Appearance.Options.UseBackColor = True
        Me.grp01Interessent.Appearance.Options.UseBorderColor = True
        Me.grp01Interessent.Appearance.Options.UseFont = True
        Me.grp01Interessent.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01Interessent.AppearanceCaption.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp01Interessent.AppearanceCaption.Options.UseFont = True
        Me.grp01Interessent.AppearanceCaption.Options.UseForeColor = True
        Me.grp01Interessent.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01Interessent.Controls.Add(Me.txtGeschäftsführer)
        Me.grp01Interessent.Controls.Add(Me.lblGeschäftsführer)
        Me.grp01Interessent.Controls.Add(Me.cmdInteressentSuchen)
        Me.grp01Interessent.Controls.Add(Me.cmbGeburtsland)
        Me.grp01Interessent.Controls.Add(Me.cmbBranche)
        Me.grp01Interessent.Controls.Add(Me.txtFirma1)
        Me.grp01Interessent.Controls.Add(Me.suffixSteuerID)
        Me.grp01Interessent.Controls.Add(Me.cmbRechtsform)
        Me.grp01Interessent.Controls.Add(Me.lblBranche)
        Me.grp01Interessent.Controls.Add(Me.txtHandelsregistereintrag)
        Me.grp01Interessent.Controls.Add(Me.lblHandelsregistereintrag)
        Me.grp01Interessent.Controls.Add(Me.txtFirma2)
        Me.grp01Interessent.Controls.Add(Me.lblRechtsform)
        Me.grp01Interessent.Controls.Add(Me.lblFirma2)
        Me.grp01Interessent.Controls.Add(Me.lblGeburtsland)
        Me.grp01Interessent.Controls.Add(Me.lblFirma1)
        Me.grp01Interessent.Controls.Add(Me.txtGeburtsort)
        Me.grp01Interessent.Controls.Add(Me.lblGeburtsort)
        Me.grp01Interessent.Controls.Add(Me.txtGeburtsname)
        Me.grp01Interessent.Controls.Add(Me.lblGeburtsname)
        Me.grp01Interessent.Controls.Add(Me.txtSteuerID)
        Me.grp01Interessent.Controls.Add(Me.lblSteuerID)
        Me.grp01Interessent.Controls.Add(Me.cmbFamilienstand)
        Me.grp01Interessent.Controls.Add(Me.lblFamilienstand)
        Me.grp01Interessent.Controls.Add(Me.cmbStaatsangehoerigkeit)
        Me.grp01Interessent.Controls.Add(Me.dtmGeburtsdatum)
        Me.grp01Interessent.Controls.Add(Me.suffixGeburtsdatum)
        Me.grp01Interessent.Controls.Add(Me.txtNamenszusatz)
        Me.grp01Interessent.Controls.Add(Me.txtName)
        Me.grp01Interessent.Controls.Add(Me.txtVorname)
        Me.grp01Interessent.Controls.Add(Me.info01Versicherungsumfang)
        Me.grp01Interessent.Controls.Add(Me.txtTitel)
        Me.grp01Interessent.Controls.Add(Me.cmbAnrede)
        Me.grp01Interessent.Controls.Add(Me.lblStaatsangehoerigkeit)
        Me.grp01Interessent.Controls.Add(Me.lblAnrede)
        Me.grp01Interessent.Controls.Add(Me.lblGeburtsdatum)
        Me.grp01Interessent.Controls.Add(Me.lblTitel)
        Me.grp01Interessent.Controls.Add(Me.lblVorname)
        Me.grp01Interessent.Controls.Add(Me.lblNamenszusatz)
        Me.grp01Interessent.Controls.Add(Me.lblName)
        Me.grp01Interessent.FireScrollEventOnMouseWheel = True
        Me.grp01Interessent.Label = "Interessent"
        Me.grp01Interessent.Location = New System.Drawing.Point(0, 0)
        Me.grp01Interessent.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01Interessent.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01Interessent.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01Interessent.Name = "grp01Interessent"
        Me.grp01Interessent.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01Interessent.Size = New System.Drawing.Size(944, 448)
        Me.grp01Interessent.TabIndex = 0
        '
        'txtGeschäftsführer
        '
        Me.txtGeschäftsführer.Fehlermeldung = Nothing
        Me.txtGeschäftsführer.HideValueByDisabling = True
        Me.txtGeschäftsführer.IsError = False
        Me.txtGeschäftsführer.IsPflichtfeld = False
        Me.txtGeschäftsführer.IsReadOnly = False
        Me.txtGeschäftsführer.KillValueByDisabling = False
        Me.txtGeschäftsführer.Location = New System.Drawing.Point(226, 129)
        Me.txtGeschäftsführer.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtGeschäftsführer.Name = "txtGeschäftsführer"
        Me.txtGeschäftsführer.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeschäftsführer.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtGeschäftsführer.Properties.Appearance.Options.UseFont = True
        Me.txtGeschäftsführer.Properties.Appearance.Options.UseForeColor = True
        Me.txtGeschäftsführer.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtGeschäftsführer.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeschäftsführer.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtGeschäftsführer.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtGeschäftsführer.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtGeschäftsführer.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtGeschäftsführer.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtGeschäftsführer.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGeschäftsführer.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeschäftsführer.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtGeschäftsführer.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtGeschäftsführer.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtGeschäftsführer.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtGeschäftsführer.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeschäftsführer.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtGeschäftsführer.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtGeschäftsführer.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtGeschäftsführer.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtGeschäftsführer.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtGeschäftsführer.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGeschäftsführer.Properties.AutoHeight = False
        Me.txtGeschäftsführer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtGeschäftsführer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtGeschäftsführer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtGeschäftsführer.Properties.MaxLength = 80
        Me.txtGeschäftsführer.Size = New System.Drawing.Size(245, 25)
        Me.txtGeschäftsführer.TabIndex = 13
        Me.txtGeschäftsführer.Visible = False
        '
        'lblGeschäftsführer
        '
        Me.lblGeschäftsführer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblGeschäftsführer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGeschäftsführer.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGeschäftsführer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGeschäftsführer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGeschäftsführer.Location = New System.Drawing.Point(17, 133)
        Me.lblGeschäftsführer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGeschäftsführer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGeschäftsführer.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblGeschäftsführer.Name = "lblGeschäftsführer"
        Me.lblGeschäftsführer.Size = New System.Drawing.Size(195, 16)
        Me.lblGeschäftsführer.TabIndex = 12
        Me.lblGeschäftsführer.Text = "Geschäftsführer/Inhaber"
        Me.lblGeschäftsführer.Visible = False
        '
        'cmdInteressentSuchen
        '
        Me.cmdInteressentSuchen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdInteressentSuchen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdInteressentSuchen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdInteressentSuchen.Appearance.Options.UseBackColor = True
        Me.cmdInteressentSuchen.Appearance.Options.UseFont = True
        Me.cmdInteressentSuchen.Appearance.Options.UseForeColor = True
        Me.cmdInteressentSuchen.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdInteressentSuchen.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdInteressentSuchen.Location = New System.Drawing.Point(788, 418)
        Me.cmdInteressentSuchen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdInteressentSuchen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdInteressentSuchen.Name = "cmdInteressentSuchen"
        Me.cmdInteressentSuchen.Size = New System.Drawing.Size(146, 20)
        Me.cmdInteressentSuchen.TabIndex = 38
        Me.cmdInteressentSuchen.TabStop = False
        Me.cmdInteressentSuchen.Text = "Interessent suchen"
        '
        'cmbGeburtsland
        '
        Me.cmbGeburtsland.EditValue = "Bitte wählen Sie..."
        Me.cmbGeburtsland.Fehlermeldung = Nothing
        Me.cmbGeburtsland.IsError = False
        Me.cmbGeburtsland.IsPflichtfeld = False
        Me.cmbGeburtsland.IsReadOnly = False
        Me.cmbGeburtsland.Location = New System.Drawing.Point(226, 385)
        Me.cmbGeburtsland.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbGeburtsland.Name = "cmbGeburtsland"
        Me.cmbGeburtsland.OnlyListentries = True
        Me.cmbGeburtsland.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbGeburtsland.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGeburtsland.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbGeburtsland.Properties.Appearance.Options.UseBackColor = True
        Me.cmbGeburtsland.Properties.Appearance.Options.UseFont = True
        Me.cmbGeburtsland.Properties.Appearance.Options.UseForeColor = True
        Me.cmbGeburtsland.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbGeburtsland.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbGeburtsland.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbGeburtsland.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGeburtsland.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbGeburtsland.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbGeburtsland.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbGeburtsland.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbGeburtsland.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbGeburtsland.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbGeburtsland.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGeburtsland.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbGeburtsland.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGeburtsland.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbGeburtsland.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbGeburtsland.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbGeburtsland.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbGeburtsland.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbGeburtsland.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbGeburtsland.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGeburtsland.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbGeburtsland.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbGeburtsland.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbGeburtsland.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbGeburtsland.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbGeburtsland.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbGeburtsland.Properties.AutoHeight = False
        Me.cmbGeburtsland.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbGeburtsland.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGeburtsland.Properties.Items.AddRange(New Object() {"Deutschland", "Ausland"})
        Me.cmbGeburtsland.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbGeburtsland.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbGeburtsland.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbGeburtsland.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGeburtsland.ShowErrorMsg = True
        Me.cmbGeburtsland.Size = New System.Drawing.Size(245, 25)
        Me.cmbGeburtsland.TabIndex = 37
        '
        'cmbBranche
        '
        Me.cmbBranche.EditValue = "Bitte wählen Sie..."
        Me.cmbBranche.Fehlermeldung = Nothing
        Me.cmbBranche.IsError = False
        Me.cmbBranche.IsPflichtfeld = False
        Me.cmbBranche.IsReadOnly = False
        Me.cmbBranche.Location = New System.Drawing.Point(226, 225)
        Me.cmbBranche.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbBranche.Name = "cmbBranche"
        Me.cmbBranche.OnlyListentries = True
        Me.cmbBranche.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbBranche.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBranche.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbBranche.Properties.Appearance.Options.UseBackColor = True
        Me.cmbBranche.Properties.Appearance.Options.UseFont = True
        Me.cmbBranche.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBranche.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbBranche.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBranche.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbBranche.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBranche.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBranche.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbBranche.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbBranche.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBranche.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbBranche.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBranche.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBranche.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbBranche.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBranche.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbBranche.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbBranche.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbBranche.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbBranche.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBranche.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbBranche.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBranche.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbBranche.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbBranche.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbBranche.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbBranche.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbBranche.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBranche.Properties.AutoHeight = False
        Me.cmbBranche.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbBranche.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBranche.Properties.Items.AddRange(New Object() {"Abgeordnete, Verwaltungsfachleute, Verba", "Agraringenieurswesen, landwirtschaftlich", "Angestellte", "Arbeiter", "Arbeitskräfte mit noch nicht bestimmtem", "Arbeitskräfte ohne nähere Tätigkeitsanga", "Auszubildende", "Back-, Konditor-, Süßwarenherstellung", "Banken, Versicherungen, Bausparkassen", "Bauhandwerk", "Bauhilfsarbeiter", "Baustoffherstellung", "Beamte auf Lebenszeit", "Beamte auf Probe", "Beamte auf Widerruf", "Bergbau", "Blechkonstruktions- und Installationswes", "Bürowesen", "Chemie, Physik, Mathematik", "chemische Industrie", "Dienst- und Wachunternehmen", "Druckgewerbe", "Durchschnitt", "Elektrogerätemontage und Metallhilfsberu", "Elektronik, Elektroinstallation, Kommuni", "Fahr-, Flugzeugbau und -wartung", "Feinwerktechnik", "Fleischverarbeitungsgewerbe", "Forstwirtschaft u. Jagdwesen", "Gartenbau", "Geistes- und Naturwissenschaften", "Gesundheitswesen (Berufe mit Studienabsc", "Getränke-, Genußmittelherstellung", "Gießerei- und Halbzeugbetriebe", "Glasherstellung und -bearbeitung", "Groß- und Einzelhandel", "Haus- und Ernährungswirtschaftswesen", "Hausfrau", "Heilpraktiker, Pflegedienst, Labor", "Hilfsarbeiten verschiedener Branchen", "Hochbau", "Höhenarbeiten", "Holz- und Kunststoffverarbeitung", "Holzbearbeitung, Holz- und Flechtwarenhe", "Hotel- und Gaststättengewerbe", "Industrie- Werk-, Ausbildungsmeister und", "Ingenieurwesen versch. Branchen", "Keramikindustrie", "Körperpflege", "Künstlerische und zugeordnete Berufe", "Kunststoffverarbeitung", "Lager- und Transportbetriebswesen", "Landverkehrswesen", "Landwirtschaft und Weinbau", "Lederherstellung, Leder- und Fellverarbe", "Maler- und Lackierereibetriebe", "Maschinenbau und -wartung", "Maschinenbedienung versch. Branchen", "Maschineneinrichtung", "Metall- und Anlagenbau", "Metallerzeugung", "Metalloberflächenveredelung und Metallve", "Metallverbindung", "Mineral-, Erdöl-, Erdgasgewinnung", "Mithelfende Familienangehörige außerhalb", "Nachrichtenverkehrswesen (einfacher Dien", "Nahrungsmittelherstellung", "Papierherstellung und -verarbeitung", "Publizistik, Übersetzungen, Bibliotheksw", "Raumausstattung, Polstereien", "Rechnungswesen, Datenverarbeitung", "Rechts- und Vollstreckungswesen", "Reinigungs- und Entsorgungsbetriebe", "Rentner", "Schul- und Ausbildungswesen", "Schüler, Studenten", "Seelsorge", "Selbständige", "Sicherheitswahrer, Sicherheitskontrolleu", "Sonstige", "Sonstige Dienstleistungsbetriebe (Spedit", "Sozialpflege", "Spanende Metallverformung", "Spanlose Metallverformung", "Speisenzubereitung", "Spinnereibetriebe", "Steinbearbeitung", "Technikerwesen versch. Branchen", "Technische Sonderfachkräfte", "Technisches Zeichnen", "Textilherstellung", "Textilverarbeitung", "Textilveredlung", "Tiefbau", "Tierwirtschaft und Fischereiwesen", "Unternehmensleitung, -beratung und -prüf", "Verkaufspersonal", "Verlagswesen, Warenvertrieb, Akquisition", "Warenprüfung und Versandwesen", "Wasser- und Luftverkehrswesen", "Werkzeug- und Formenbau"})
        Me.cmbBranche.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbBranche.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbBranche.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbBranche.Properties.Sorted = True
        Me.cmbBranche.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBranche.ShowErrorMsg = True
        Me.cmbBranche.Size = New System.Drawing.Size(245, 25)
        Me.cmbBranche.TabIndex = 26
        Me.cmbBranche.Visible = False
        '
        'txtFirma1
        '
        Me.txtFirma1.Fehlermeldung = Nothing
        Me.txtFirma1.HideValueByDisabling = True
        Me.txtFirma1.IsError = False
        Me.txtFirma1.IsPflichtfeld = False
        Me.txtFirma1.IsReadOnly = False
        Me.txtFirma1.KillValueByDisabling = False
        Me.txtFirma1.Location = New System.Drawing.Point(226, 65)
        Me.txtFirma1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFirma1.Name = "txtFirma1"
        Me.txtFirma1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFirma1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFirma1.Properties.Appearance.Options.UseFont = True
        Me.txtFirma1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFirma1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtFirma1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFirma1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFirma1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFirma1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFirma1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFirma1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFirma1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFirma1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFirma1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFirma1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFirma1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFirma1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFirma1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFirma1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFirma1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFirma1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFirma1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFirma1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFirma1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFirma1.Properties.AutoHeight = False
        Me.txtFirma1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFirma1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFirma1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFirma1.Properties.MaxLength = 80
        Me.txtFirma1.Size = New System.Drawing.Size(245, 25)
        Me.txtFirma1.TabIndex = 5
        Me.txtFirma1.Visible = False
        '
        'suffixSteuerID
        '
        Me.suffixSteuerID.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixSteuerID.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixSteuerID.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixSteuerID.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixSteuerID.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixSteuerID.Location = New System.Drawing.Point(485, 295)
        Me.suffixSteuerID.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixSteuerID.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixSteuerID.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.suffixSteuerID.Name = "suffixSteuerID"
        Me.suffixSteuerID.Size = New System.Drawing.Size(137, 14)
        Me.suffixSteuerID.TabIndex = 31
        Me.suffixSteuerID.Text = "(z.B. 99 123 456 001)"
        '
        'cmbRechtsform
        '
        Me.cmbRechtsform.EditValue = "Bitte wählen Sie..."
        Me.cmbRechtsform.Fehlermeldung = Nothing
        Me.cmbRechtsform.IsError = False
        Me.cmbRechtsform.IsPflichtfeld = False
        Me.cmbRechtsform.IsReadOnly = False
        Me.cmbRechtsform.Location = New System.Drawing.Point(226, 161)
        Me.cmbRechtsform.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbRechtsform.Name = "cmbRechtsform"
        Me.cmbRechtsform.OnlyListentries = True
        Me.cmbRechtsform.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbRechtsform.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbRechtsform.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbRechtsform.Properties.Appearance.Options.UseBackColor = True
        Me.cmbRechtsform.Properties.Appearance.Options.UseFont = True
        Me.cmbRechtsform.Properties.Appearance.Options.UseForeColor = True
        Me.cmbRechtsform.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbRechtsform.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbRechtsform.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbRechtsform.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbRechtsform.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbRechtsform.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbRechtsform.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbRechtsform.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbRechtsform.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbRechtsform.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbRechtsform.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbRechtsform.Properties.AppearanceDropDown.Options.UseFont = True
    End Sub
End Class

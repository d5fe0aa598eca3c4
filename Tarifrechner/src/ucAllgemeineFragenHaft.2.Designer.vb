Partial Class ucAllgemeineFragenHaft
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAllgemeineFragenHaft))
        '
        'GenLabel11
        '
        Me.GenLabel11.Location = New System.Drawing.Point(17, 37)
        Me.GenLabel11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel11.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel11.Name = "GenLabel11"
        Me.GenLabel11.Size = New System.Drawing.Size(173, 14)
        Me.GenLabel11.TabIndex = 0
        Me.GenLabel11.Text = "Besondere Vereinbarungen"
        '
        'grp00bRisikoanschrift
        '
        Me.grp00bRisikoanschrift.AktivesPanel = True
        Me.grp00bRisikoanschrift.Appearance.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp00bRisikoanschrift.Appearance.BorderColor = Global.Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp00bRisikoanschrift.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00bRisikoanschrift.Appearance.Options.UseBackColor = True
        Me.grp00bRisikoanschrift.Appearance.Options.UseBorderColor = True
        Me.grp00bRisikoanschrift.Appearance.Options.UseFont = True
        Me.grp00bRisikoanschrift.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00bRisikoanschrift.AppearanceCaption.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp00bRisikoanschrift.AppearanceCaption.Options.UseFont = True
        Me.grp00bRisikoanschrift.AppearanceCaption.Options.UseForeColor = True
        Me.grp00bRisikoanschrift.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp00bRisikoanschrift.Controls.Add(Me.cmdAnschriftUebernehmen)
        Me.grp00bRisikoanschrift.Controls.Add(Me.txtPLZ)
        Me.grp00bRisikoanschrift.Controls.Add(Me.txtOrt)
        Me.grp00bRisikoanschrift.Controls.Add(Me.txtStrasse)
        Me.grp00bRisikoanschrift.Controls.Add(Me.lblStrasse)
        Me.grp00bRisikoanschrift.Controls.Add(Me.lblPLZOrt)
        Me.grp00bRisikoanschrift.Controls.Add(Me.PictureBox6)
        Me.grp00bRisikoanschrift.FireScrollEventOnMouseWheel = True
        Me.grp00bRisikoanschrift.Label = "Risikoanschrift"
        Me.grp00bRisikoanschrift.Location = New System.Drawing.Point(0, 368)
        Me.grp00bRisikoanschrift.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp00bRisikoanschrift.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp00bRisikoanschrift.Margin = New System.Windows.Forms.Padding(5)
        Me.grp00bRisikoanschrift.Name = "grp00bRisikoanschrift"
        Me.grp00bRisikoanschrift.Padding = New System.Windows.Forms.Padding(5)
        Me.grp00bRisikoanschrift.Size = New System.Drawing.Size(944, 124)
        Me.grp00bRisikoanschrift.TabIndex = 2
        '
        'cmdAnschriftUebernehmen
        '
        Me.cmdAnschriftUebernehmen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAnschriftUebernehmen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdAnschriftUebernehmen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAnschriftUebernehmen.Appearance.Options.UseBackColor = True
        Me.cmdAnschriftUebernehmen.Appearance.Options.UseFont = True
        Me.cmdAnschriftUebernehmen.Appearance.Options.UseForeColor = True
        Me.cmdAnschriftUebernehmen.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAnschriftUebernehmen.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAnschriftUebernehmen.Location = New System.Drawing.Point(733, 94)
        Me.cmdAnschriftUebernehmen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAnschriftUebernehmen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAnschriftUebernehmen.Name = "cmdAnschriftUebernehmen"
        Me.cmdAnschriftUebernehmen.Size = New System.Drawing.Size(201, 20)
        Me.cmdAnschriftUebernehmen.TabIndex = 5
        Me.cmdAnschriftUebernehmen.TabStop = False
        Me.cmdAnschriftUebernehmen.Text = "Anschriftsdaten übernehmen"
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
        Me.txtPLZ.Location = New System.Drawing.Point(417, 63)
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
        Me.txtPLZ.TabIndex = 3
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
        Me.txtOrt.Location = New System.Drawing.Point(478, 63)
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
        Me.txtOrt.Size = New System.Drawing.Size(184, 25)
        Me.txtOrt.TabIndex = 4
        '
        'txtStrasse
        '
        Me.txtStrasse.Fehlermeldung = Nothing
        Me.txtStrasse.HideValueByDisabling = True
        Me.txtStrasse.IsError = False
        Me.txtStrasse.IsPflichtfeld = False
        Me.txtStrasse.IsReadOnly = False
        Me.txtStrasse.KillValueByDisabling = False
        Me.txtStrasse.Location = New System.Drawing.Point(417, 31)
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
        Me.lblStrasse.Location = New System.Drawing.Point(17, 35)
        Me.lblStrasse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblStrasse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblStrasse.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(195, 16)
        Me.lblStrasse.TabIndex = 0
        Me.lblStrasse.Text = "Straße, Hausnummer"
        '
        'lblPLZOrt
        '
        Me.lblPLZOrt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblPLZOrt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPLZOrt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPLZOrt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblPLZOrt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPLZOrt.Location = New System.Drawing.Point(17, 67)
        Me.lblPLZOrt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblPLZOrt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPLZOrt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblPLZOrt.Name = "lblPLZOrt"
        Me.lblPLZOrt.Size = New System.Drawing.Size(195, 16)
        Me.lblPLZOrt.TabIndex = 2
        Me.lblPLZOrt.Text = "Postleitzahl, Ort"
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox6.TabIndex = 19
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'grp00LaufzeitZahlweise
        '
        Me.grp00LaufzeitZahlweise.AktivesPanel = True
        Me.grp00LaufzeitZahlweise.Appearance.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp00LaufzeitZahlweise.Appearance.BorderColor = Global.Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp00LaufzeitZahlweise.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00LaufzeitZahlweise.Appearance.Options.UseBackColor = True
        Me.grp00LaufzeitZahlweise.Appearance.Options.UseBorderColor = True
        Me.grp00LaufzeitZahlweise.Appearance.Options.UseFont = True
        Me.grp00LaufzeitZahlweise.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00LaufzeitZahlweise.AppearanceCaption.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp00LaufzeitZahlweise.AppearanceCaption.Options.UseFont = True
        Me.grp00LaufzeitZahlweise.AppearanceCaption.Options.UseForeColor = True
        Me.grp00LaufzeitZahlweise.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblJährlich)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblEinmalig)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel6)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel7)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.txtVertrag)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel8)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.optVertrag)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel4)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel3)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblZahlweise)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.optZahlweise)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.dtmVertragsende)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.sufVertragsende)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.optVertragsdauer)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.dtmVertragsbeginn)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.sufVertragsbeginn)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.PictureBox5)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblVertragsbeginn)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblVertragsdauer)
        Me.grp00LaufzeitZahlweise.FireScrollEventOnMouseWheel = True
        Me.grp00LaufzeitZahlweise.Label = "Vertragsdauer, -laufzeit, Zahlweise"
        Me.grp00LaufzeitZahlweise.Location = New System.Drawing.Point(0, 0)
        Me.grp00LaufzeitZahlweise.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp00LaufzeitZahlweise.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp00LaufzeitZahlweise.Margin = New System.Windows.Forms.Padding(5)
        Me.grp00LaufzeitZahlweise.Name = "grp00LaufzeitZahlweise"
        Me.grp00LaufzeitZahlweise.Padding = New System.Windows.Forms.Padding(5)
        Me.grp00LaufzeitZahlweise.Size = New System.Drawing.Size(944, 236)
        Me.grp00LaufzeitZahlweise.TabIndex = 0
        '
        'lblJährlich
        '
        Me.lblJährlich.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblJährlich.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJährlich.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJährlich.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblJährlich.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblJährlich.Location = New System.Drawing.Point(417, 132)
        Me.lblJährlich.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJährlich.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJährlich.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblJährlich.Name = "lblJährlich"
        Me.lblJährlich.Size = New System.Drawing.Size(46, 14)
        Me.lblJährlich.TabIndex = 31
        Me.lblJährlich.Text = "Jährlich"
        Me.lblJährlich.Visible = False
        '
        'lblEinmalig
        '
        Me.lblEinmalig.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblEinmalig.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEinmalig.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEinmalig.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblEinmalig.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblEinmalig.Location = New System.Drawing.Point(417, 132)
        Me.lblEinmalig.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblEinmalig.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEinmalig.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblEinmalig.Name = "lblEinmalig"
        Me.lblEinmalig.Size = New System.Drawing.Size(52, 14)
        Me.lblEinmalig.TabIndex = 30
        Me.lblEinmalig.Text = "Einmalig"
        Me.lblEinmalig.Visible = False
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel6.Location = New System.Drawing.Point(27, 201)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(58, 14)
        Me.GenLabel6.TabIndex = 13
        Me.GenLabel6.Text = "Wenn ja:"
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel7.Location = New System.Drawing.Point(105, 201)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(105, 14)
        Me.GenLabel7.TabIndex = 14
        Me.GenLabel7.Text = "Vertragsnummer"
        '
        'txtVertrag
        '
        Me.txtVertrag.EditValue = ""
        Me.txtVertrag.Enabled = False
        Me.txtVertrag.Fehlermeldung = Nothing
        Me.txtVertrag.HideValueByDisabling = True
        Me.txtVertrag.IsError = False
        Me.txtVertrag.IsPflichtfeld = False
        Me.txtVertrag.IsReadOnly = False
        Me.txtVertrag.KillValueByDisabling = False
        Me.txtVertrag.Location = New System.Drawing.Point(417, 196)
        Me.txtVertrag.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVertrag.Name = "txtVertrag"
        Me.txtVertrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.Appearance.Options.UseFont = True
        Me.txtVertrag.Properties.Appearance.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVertrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVertrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVertrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVertrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVertrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVertrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVertrag.Properties.AutoHeight = False
        Me.txtVertrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVertrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVertrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVertrag.Properties.MaxLength = 80
        Me.txtVertrag.Size = New System.Drawing.Size(245, 25)
        Me.txtVertrag.TabIndex = 29
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel8.Location = New System.Drawing.Point(17, 169)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(155, 14)
        Me.GenLabel8.TabIndex = 11
        Me.GenLabel8.Text = "Bestandsvertrag"
        '
        'optVertrag
        '
        Me.optVertrag.EditValue = False
        Me.optVertrag.Location = New System.Drawing.Point(417, 164)
        Me.optVertrag.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optVertrag.Name = "optVertrag"
        Me.optVertrag.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optVertrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.Appearance.Options.UseBackColor = True
        Me.optVertrag.Properties.Appearance.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optVertrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optVertrag.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(True, Object), "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(False, Object), "Nein")})
        Me.optVertrag.Size = New System.Drawing.Size(100, 25)
        Me.optVertrag.TabIndex = 12
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel4.Location = New System.Drawing.Point(422, 94)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(37, 16)
        Me.GenLabel4.TabIndex = 6
        Me.GenLabel4.Text = "bis"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel3.Location = New System.Drawing.Point(422, 64)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(37, 16)
        Me.GenLabel3.TabIndex = 3
        Me.GenLabel3.Text = "von"
        '
        'lblZahlweise
        '
        Me.lblZahlweise.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblZahlweise.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZahlweise.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZahlweise.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblZahlweise.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblZahlweise.Location = New System.Drawing.Point(17, 132)
        Me.lblZahlweise.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZahlweise.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZahlweise.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblZahlweise.Name = "lblZahlweise"
        Me.lblZahlweise.Size = New System.Drawing.Size(155, 16)
        Me.lblZahlweise.TabIndex = 9
        Me.lblZahlweise.Text = "Zahlweise"
        '
        'optZahlweise
        '
        Me.optZahlweise.EditValue = CType(1, Short)
        Me.optZahlweise.Location = New System.Drawing.Point(417, 121)
        Me.optZahlweise.Name = "optZahlweise"
        Me.optZahlweise.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optZahlweise.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.Appearance.Options.UseBackColor = True
        Me.optZahlweise.Properties.Appearance.Options.UseFont = True
        Me.optZahlweise.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optZahlweise.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.AppearanceFocused.Options.UseFont = True
        Me.optZahlweise.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optZahlweise.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optZahlweise.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Jährlich"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "½ jährlich"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "¼ jährlich"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(12, Short), "Monatlich")})
        Me.optZahlweise.Size = New System.Drawing.Size(388, 37)
        Me.optZahlweise.TabIndex = 10
        '
        'dtmVertragsende
        '
        Me.dtmVertragsende.EditValue = Nothing
        Me.dtmVertragsende.Enabled = False
        Me.dtmVertragsende.Location = New System.Drawing.Point(467, 90)
        Me.dtmVertragsende.Name = "dtmVertragsende"
        Me.dtmVertragsende.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.Appearance.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.dtmVertragsende.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dtmVertragsende.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dtmVertragsende.Properties.AppearanceDisabled.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dtmVertragsende.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDown.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.dtmVertragsende.Properties.AppearanceWeekNumber.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceWeekNumber.Options.UseFont = True
        Me.dtmVertragsende.Properties.AutoHeight = False
        Me.dtmVertragsende.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    End Sub

End Class

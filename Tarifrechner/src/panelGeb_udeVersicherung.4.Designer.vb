Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeVersicherung))
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.PictureBox14)
        Me.grp05cBesGefahrenFeuer.FireScrollEventOnMouseWheel = True
        Me.grp05cBesGefahrenFeuer.Label = "Gefahrenverhältnisse Feuer - Umgebung"
        Me.grp05cBesGefahrenFeuer.Location = New System.Drawing.Point(0, 1160)
        Me.grp05cBesGefahrenFeuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05cBesGefahrenFeuer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05cBesGefahrenFeuer.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05cBesGefahrenFeuer.Name = "grp05cBesGefahrenFeuer"
        Me.grp05cBesGefahrenFeuer.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05cBesGefahrenFeuer.Size = New System.Drawing.Size(910, 195)
        Me.grp05cBesGefahrenFeuer.TabIndex = 9
        Me.grp05cBesGefahrenFeuer.UseDisabledStatePainter = False
        '
        'cmdAddBetriebsartUmgebung
        '
        Me.cmdAddBetriebsartUmgebung.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddBetriebsartUmgebung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdAddBetriebsartUmgebung.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddBetriebsartUmgebung.Appearance.Options.UseBackColor = True
        Me.cmdAddBetriebsartUmgebung.Appearance.Options.UseFont = True
        Me.cmdAddBetriebsartUmgebung.Appearance.Options.UseForeColor = True
        Me.cmdAddBetriebsartUmgebung.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddBetriebsartUmgebung.Enabled = False
        Me.cmdAddBetriebsartUmgebung.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdAddBetriebsartUmgebung.Location = New System.Drawing.Point(12, 154)
        Me.cmdAddBetriebsartUmgebung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddBetriebsartUmgebung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddBetriebsartUmgebung.Name = "cmdAddBetriebsartUmgebung"
        Me.cmdAddBetriebsartUmgebung.Size = New System.Drawing.Size(169, 25)
        Me.cmdAddBetriebsartUmgebung.TabIndex = 15
        Me.cmdAddBetriebsartUmgebung.TabStop = False
        Me.cmdAddBetriebsartUmgebung.Text = "Betriebsart hinzufügen"
        '
        'objListeBetriebsartUmgebung
        '
        Me.objListeBetriebsartUmgebung.AllowDelete = True
        Me.objListeBetriebsartUmgebung.AllowEdit = True
        Me.objListeBetriebsartUmgebung.BackColor = System.Drawing.Color.Transparent
        Me.objListeBetriebsartUmgebung.BANR = Nothing
        Me.objListeBetriebsartUmgebung.Enabled = False
        Me.objListeBetriebsartUmgebung.FEAnfrageOderVerbot = False
        Me.objListeBetriebsartUmgebung.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objListeBetriebsartUmgebung.HinweisText = "Bitte erfassen Sie die Betriebe in der Umgebung"
        Me.objListeBetriebsartUmgebung.LfdNummer = 0
        Me.objListeBetriebsartUmgebung.Location = New System.Drawing.Point(12, 88)
        Me.objListeBetriebsartUmgebung.Name = "objListeBetriebsartUmgebung"
        Me.objListeBetriebsartUmgebung.ShowAnteil = False
        Me.objListeBetriebsartUmgebung.ShowCaptionLine = True
        Me.objListeBetriebsartUmgebung.ShowDataRow = True
        Me.objListeBetriebsartUmgebung.Size = New System.Drawing.Size(923, 60)
        Me.objListeBetriebsartUmgebung.TabIndex = 14
        '
        'GenLabel15
        '
        Me.GenLabel15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel15.Location = New System.Drawing.Point(12, 68)
        Me.GenLabel15.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel15.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel15.Name = "GenLabel15"
        Me.GenLabel15.Size = New System.Drawing.Size(112, 14)
        Me.GenLabel15.TabIndex = 13
        Me.GenLabel15.Text = "Wenn ja, welche?"
        '
        'optBetriebUmgebung
        '
        Me.optBetriebUmgebung.Location = New System.Drawing.Point(535, 29)
        Me.optBetriebUmgebung.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optBetriebUmgebung.Name = "optBetriebUmgebung"
        Me.optBetriebUmgebung.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optBetriebUmgebung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebUmgebung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optBetriebUmgebung.Properties.Appearance.Options.UseBackColor = True
        Me.optBetriebUmgebung.Properties.Appearance.Options.UseFont = True
        Me.optBetriebUmgebung.Properties.Appearance.Options.UseForeColor = True
        Me.optBetriebUmgebung.Properties.Appearance.Options.UseTextOptions = True
        Me.optBetriebUmgebung.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebUmgebung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebUmgebung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optBetriebUmgebung.Properties.AppearanceFocused.Options.UseFont = True
        Me.optBetriebUmgebung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optBetriebUmgebung.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optBetriebUmgebung.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebUmgebung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optBetriebUmgebung.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(-1, Short), "Unbekannt")})
        Me.optBetriebUmgebung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optBetriebUmgebung.Size = New System.Drawing.Size(271, 25)
        Me.optBetriebUmgebung.TabIndex = 12
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(445, 36)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox12.TabIndex = 467
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'GenLabel34
        '
        Me.GenLabel34.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel34.Location = New System.Drawing.Point(12, 36)
        Me.GenLabel34.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel34.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel34.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel34.Name = "GenLabel34"
        Me.GenLabel34.Size = New System.Drawing.Size(428, 14)
        Me.GenLabel34.TabIndex = 11
        Me.GenLabel34.Text = "Befindet sich weitere Betriebe innerhalb von 10 Metern Entfernung?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureBox14
        '
        Me.PictureBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox14.TabIndex = 461
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'grp05bBesGefahrenFeuer
        '
        Me.grp05bBesGefahrenFeuer.AktivesPanel = False
        Me.grp05bBesGefahrenFeuer.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp05bBesGefahrenFeuer.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp05bBesGefahrenFeuer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05bBesGefahrenFeuer.Appearance.Options.UseBackColor = True
        Me.grp05bBesGefahrenFeuer.Appearance.Options.UseBorderColor = True
        Me.grp05bBesGefahrenFeuer.Appearance.Options.UseFont = True
        Me.grp05bBesGefahrenFeuer.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05bBesGefahrenFeuer.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp05bBesGefahrenFeuer.AppearanceCaption.Options.UseFont = True
        Me.grp05bBesGefahrenFeuer.AppearanceCaption.Options.UseForeColor = True
        Me.grp05bBesGefahrenFeuer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.cmdAddBetriebsartInnerhalb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.objListeBetriebsartInnerhalb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.lblBetriebsartenInnerhalb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.optBetriebInnerhalb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.infoFeuerBetrieb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.lblFeuerBetrieb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.PictureBox6)
        Me.grp05bBesGefahrenFeuer.FireScrollEventOnMouseWheel = True
        Me.grp05bBesGefahrenFeuer.Label = "Gefahrenverhältnisse Feuer - Innerhalb des Gebäudes"
        Me.grp05bBesGefahrenFeuer.Location = New System.Drawing.Point(0, 953)
        Me.grp05bBesGefahrenFeuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05bBesGefahrenFeuer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05bBesGefahrenFeuer.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05bBesGefahrenFeuer.Name = "grp05bBesGefahrenFeuer"
        Me.grp05bBesGefahrenFeuer.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05bBesGefahrenFeuer.Size = New System.Drawing.Size(910, 195)
        Me.grp05bBesGefahrenFeuer.TabIndex = 5
        Me.grp05bBesGefahrenFeuer.UseDisabledStatePainter = False
        '
        'cmdAddBetriebsartInnerhalb
        '
        Me.cmdAddBetriebsartInnerhalb.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddBetriebsartInnerhalb.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdAddBetriebsartInnerhalb.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddBetriebsartInnerhalb.Appearance.Options.UseBackColor = True
        Me.cmdAddBetriebsartInnerhalb.Appearance.Options.UseFont = True
        Me.cmdAddBetriebsartInnerhalb.Appearance.Options.UseForeColor = True
        Me.cmdAddBetriebsartInnerhalb.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddBetriebsartInnerhalb.Enabled = False
        Me.cmdAddBetriebsartInnerhalb.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdAddBetriebsartInnerhalb.Location = New System.Drawing.Point(11, 155)
        Me.cmdAddBetriebsartInnerhalb.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddBetriebsartInnerhalb.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddBetriebsartInnerhalb.Name = "cmdAddBetriebsartInnerhalb"
        Me.cmdAddBetriebsartInnerhalb.Size = New System.Drawing.Size(169, 25)
        Me.cmdAddBetriebsartInnerhalb.TabIndex = 4
        Me.cmdAddBetriebsartInnerhalb.TabStop = False
        Me.cmdAddBetriebsartInnerhalb.Text = "Betriebsart hinzufügen"
        '
        'objListeBetriebsartInnerhalb
        '
        Me.objListeBetriebsartInnerhalb.AllowDelete = True
        Me.objListeBetriebsartInnerhalb.AllowEdit = True
        Me.objListeBetriebsartInnerhalb.BackColor = System.Drawing.Color.Transparent
        Me.objListeBetriebsartInnerhalb.BANR = Nothing
        Me.objListeBetriebsartInnerhalb.Enabled = False
        Me.objListeBetriebsartInnerhalb.FEAnfrageOderVerbot = False
        Me.objListeBetriebsartInnerhalb.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objListeBetriebsartInnerhalb.HinweisText = "Bitte erfassen Sie die Betriebe innerhalb des Gebäudes"
        Me.objListeBetriebsartInnerhalb.LfdNummer = 0
        Me.objListeBetriebsartInnerhalb.Location = New System.Drawing.Point(12, 89)
        Me.objListeBetriebsartInnerhalb.Name = "objListeBetriebsartInnerhalb"
        Me.objListeBetriebsartInnerhalb.ShowAnteil = True
        Me.objListeBetriebsartInnerhalb.ShowCaptionLine = True
        Me.objListeBetriebsartInnerhalb.ShowDataRow = True
        Me.objListeBetriebsartInnerhalb.Size = New System.Drawing.Size(923, 60)
        Me.objListeBetriebsartInnerhalb.TabIndex = 3
        '
        'lblBetriebsartenInnerhalb
        '
        Me.lblBetriebsartenInnerhalb.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBetriebsartenInnerhalb.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBetriebsartenInnerhalb.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBetriebsartenInnerhalb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBetriebsartenInnerhalb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBetriebsartenInnerhalb.Location = New System.Drawing.Point(12, 68)
        Me.lblBetriebsartenInnerhalb.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblBetriebsartenInnerhalb.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBetriebsartenInnerhalb.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBetriebsartenInnerhalb.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblBetriebsartenInnerhalb.Name = "lblBetriebsartenInnerhalb"
        Me.lblBetriebsartenInnerhalb.Size = New System.Drawing.Size(112, 14)
        Me.lblBetriebsartenInnerhalb.TabIndex = 2
        Me.lblBetriebsartenInnerhalb.Text = "Wenn ja, welche?"
        '
        'optBetriebInnerhalb
        '
        Me.optBetriebInnerhalb.Location = New System.Drawing.Point(535, 29)
        Me.optBetriebInnerhalb.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optBetriebInnerhalb.Name = "optBetriebInnerhalb"
        Me.optBetriebInnerhalb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optBetriebInnerhalb.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebInnerhalb.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optBetriebInnerhalb.Properties.Appearance.Options.UseBackColor = True
        Me.optBetriebInnerhalb.Properties.Appearance.Options.UseFont = True
        Me.optBetriebInnerhalb.Properties.Appearance.Options.UseForeColor = True
        Me.optBetriebInnerhalb.Properties.Appearance.Options.UseTextOptions = True
        Me.optBetriebInnerhalb.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.Options.UseFont = True
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebInnerhalb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optBetriebInnerhalb.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(-1, Short), "Unbekannt")})
        Me.optBetriebInnerhalb.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optBetriebInnerhalb.Size = New System.Drawing.Size(271, 25)
        Me.optBetriebInnerhalb.TabIndex = 1
        '
        'infoFeuerBetrieb
        '
        Me.infoFeuerBetrieb.Image = CType(resources.GetObject("infoFeuerBetrieb.Image"), System.Drawing.Image)
        Me.infoFeuerBetrieb.Location = New System.Drawing.Point(486, 36)
        Me.infoFeuerBetrieb.Margin = New System.Windows.Forms.Padding(0)
        Me.infoFeuerBetrieb.Name = "infoFeuerBetrieb"
        Me.infoFeuerBetrieb.Size = New System.Drawing.Size(14, 14)
        Me.infoFeuerBetrieb.TabIndex = 464
        Me.infoFeuerBetrieb.TabStop = False
        Me.infoFeuerBetrieb.Visible = False
        '
        'lblFeuerBetrieb
        '
        Me.lblFeuerBetrieb.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFeuerBetrieb.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFeuerBetrieb.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFeuerBetrieb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFeuerBetrieb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFeuerBetrieb.Location = New System.Drawing.Point(12, 36)
        Me.lblFeuerBetrieb.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblFeuerBetrieb.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFeuerBetrieb.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFeuerBetrieb.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblFeuerBetrieb.Name = "lblFeuerBetrieb"
        Me.lblFeuerBetrieb.Size = New System.Drawing.Size(469, 14)
        Me.lblFeuerBetrieb.TabIndex = 0
        Me.lblFeuerBetrieb.Text = "Befinden sich weitere Betriebe innerhalb des zu versichernden Gebäudes?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox6.TabIndex = 461
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'grp05BesGefahren
        '
        Me.grp05BesGefahren.AktivesPanel = False
        Me.grp05BesGefahren.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp05BesGefahren.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp05BesGefahren.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05BesGefahren.Appearance.Options.UseBackColor = True
        Me.grp05BesGefahren.Appearance.Options.UseBorderColor = True
        Me.grp05BesGefahren.Appearance.Options.UseFont = True
        Me.grp05BesGefahren.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05BesGefahren.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp05BesGefahren.AppearanceCaption.Options.UseFont = True
        Me.grp05BesGefahren.AppearanceCaption.Options.UseForeColor = True
        Me.grp05BesGefahren.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05BesGefahren.Controls.Add(Me.GenLabel31)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag5_LW)
        Me.grp05BesGefahren.Controls.Add(Me.GenLabel30)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag5_FE)
        Me.grp05BesGefahren.Controls.Add(Me.optCalcGefahren_Zuschlag6)
        Me.grp05BesGefahren.Controls.Add(Me.optCalcGefahren_Zuschlag2)
        Me.grp05BesGefahren.Controls.Add(Me.GenLabel29)
        Me.grp05BesGefahren.Controls.Add(Me.optCalcGefahren_Zuschlag5)
        Me.grp05BesGefahren.Controls.Add(Me.GenLabel28)
        Me.grp05BesGefahren.Controls.Add(Me.optCalcGefahren_Zuschlag1)
        Me.grp05BesGefahren.Controls.Add(Me.PictureBox9)
        Me.grp05BesGefahren.Controls.Add(Me.GenLabel27)
        Me.grp05BesGefahren.Controls.Add(Me.GenLabel26)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag1_ST)
        Me.grp05BesGefahren.Controls.Add(Me.infoCalcGefahren_Zuschlag6)
        Me.grp05BesGefahren.Controls.Add(Me.GenLabel2)
        Me.grp05BesGefahren.Controls.Add(Me.lblCalcGefahren_Zuschlag6)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag4_ST)
        Me.grp05BesGefahren.Controls.Add(Me.GenLabel1)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag4_LW)
        Me.grp05BesGefahren.Controls.Add(Me.PictureBox4)
        Me.grp05BesGefahren.Controls.Add(Me.unitCalc_Zuschlag5_F)
        Me.grp05BesGefahren.Controls.Add(Me.unitCalc_Zuschlag4_F)
        Me.grp05BesGefahren.Controls.Add(Me.lblCalc_3_ST)
        Me.grp05BesGefahren.Controls.Add(Me.unitGG_Zuschlag6_ST)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag6_ST)
        Me.grp05BesGefahren.Controls.Add(Me.LabelControl44)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag4_F)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag5_ST)
        Me.grp05BesGefahren.Controls.Add(Me.unitCalc_Zuschlag2_F)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag2_F)
        Me.grp05BesGefahren.Controls.Add(Me.unitCalc_Zuschlag1_F)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag1_F)
        Me.grp05BesGefahren.Controls.Add(Me.lblCalc_3_F)
        Me.grp05BesGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag5)
        Me.grp05BesGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag6)
        Me.grp05BesGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag4)
        Me.grp05BesGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag2)
        Me.grp05BesGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag1)
        Me.grp05BesGefahren.FireScrollEventOnMouseWheel = True
        Me.grp05BesGefahren.Label = "Besondere Gefahrenverhältnisse"
        Me.grp05BesGefahren.Location = New System.Drawing.Point(0, 759)
        Me.grp05BesGefahren.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05BesGefahren.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05BesGefahren.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05BesGefahren.Name = "grp05BesGefahren"
        Me.grp05BesGefahren.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05BesGefahren.Size = New System.Drawing.Size(910, 184)
        Me.grp05BesGefahren.TabIndex = 4
        Me.grp05BesGefahren.UseDisabledStatePainter = False
        '
        'GenLabel31
        '
        Me.GenLabel31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel31.Location = New System.Drawing.Point(527, 84)
        Me.GenLabel31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel31.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel31.Name = "GenLabel31"
        Me.GenLabel31.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel31.TabIndex = 470
        Me.GenLabel31.Text = "‰"
        Me.GenLabel31.Visible = False
        '
        'perCalc_Zuschlag5_LW
        '
        Me.perCalc_Zuschlag5_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag5_LW.EditValue = ""
        Me.perCalc_Zuschlag5_LW.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag5_LW.HideValueByDisabling = False
        Me.perCalc_Zuschlag5_LW.IsError = False
        Me.perCalc_Zuschlag5_LW.IsPflichtfeld = False
        Me.perCalc_Zuschlag5_LW.IsReadOnly = True
        Me.perCalc_Zuschlag5_LW.KillValueByDisabling = True
        Me.perCalc_Zuschlag5_LW.Location = New System.Drawing.Point(463, 79)
        Me.perCalc_Zuschlag5_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag5_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag5_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag5_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag5_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag5_LW.Name = "perCalc_Zuschlag5_LW"
        Me.perCalc_Zuschlag5_LW.NullByDisabled = True
        Me.perCalc_Zuschlag5_LW.NumericFormat = "n2"
        Me.perCalc_Zuschlag5_LW.Precision = 2
        Me.perCalc_Zuschlag5_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag5_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Zuschlag5_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag5_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag5_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag5_LW.Properties.AutoHeight = False
        Me.perCalc_Zuschlag5_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Zuschlag5_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag5_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag5_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag5_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag5_LW.Properties.ReadOnly = True
        Me.perCalc_Zuschlag5_LW.Round1000 = False
        Me.perCalc_Zuschlag5_LW.ShowErrorMsg = True
        Me.perCalc_Zuschlag5_LW.ShowZeroValue = False
        Me.perCalc_Zuschlag5_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag5_LW.TabIndex = 469
        Me.perCalc_Zuschlag5_LW.TabStop = False
        Me.perCalc_Zuschlag5_LW.Visible = False
        '
        'GenLabel30
        '
        Me.GenLabel30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel30.Location = New System.Drawing.Point(404, 84)
        Me.GenLabel30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel30.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel30.Name = "GenLabel30"
        Me.GenLabel30.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel30.TabIndex = 468
        Me.GenLabel30.Text = "‰"
        Me.GenLabel30.Visible = False
        '
        'perCalc_Zuschlag5_FE
        '
        Me.perCalc_Zuschlag5_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag5_FE.EditValue = ""
        Me.perCalc_Zuschlag5_FE.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag5_FE.HideValueByDisabling = False
        Me.perCalc_Zuschlag5_FE.IsError = False
        Me.perCalc_Zuschlag5_FE.IsPflichtfeld = False
        Me.perCalc_Zuschlag5_FE.IsReadOnly = True
        Me.perCalc_Zuschlag5_FE.KillValueByDisabling = True
        Me.perCalc_Zuschlag5_FE.Location = New System.Drawing.Point(340, 79)
        Me.perCalc_Zuschlag5_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag5_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag5_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag5_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag5_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag5_FE.Name = "perCalc_Zuschlag5_FE"
        Me.perCalc_Zuschlag5_FE.NullByDisabled = True
        Me.perCalc_Zuschlag5_FE.NumericFormat = "n2"
        Me.perCalc_Zuschlag5_FE.Precision = 2
        Me.perCalc_Zuschlag5_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag5_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Zuschlag5_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_FE.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_FE.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag5_FE.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    End Sub
End Class

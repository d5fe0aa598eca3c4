Partial Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeMietverlust))
        Me.curVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curVSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curVSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curVSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curVSU.Properties.AutoHeight = False
        Me.curVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curVSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curVSU.Properties.ReadOnly = True
        Me.curVSU.Round1000 = False
        Me.curVSU.ShowErrorMsg = True
        Me.curVSU.ShowZeroValue = False
        Me.curVSU.Size = New System.Drawing.Size(90, 25)
        Me.curVSU.TabIndex = 9
        Me.curVSU.TabStop = False
        '
        'lblCalc_GG_VSU
        '
        Me.lblCalc_GG_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblCalc_GG_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_GG_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_GG_VSU.Location = New System.Drawing.Point(13, 149)
        Me.lblCalc_GG_VSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_GG_VSU.Name = "lblCalc_GG_VSU"
        Me.lblCalc_GG_VSU.Size = New System.Drawing.Size(151, 14)
        Me.lblCalc_GG_VSU.TabIndex = 8
        Me.lblCalc_GG_VSU.Text = "Berechnungsgrundlage"
        '
        'grp05cBesGefahrenFeuer
        '
        Me.grp05cBesGefahrenFeuer.AktivesPanel = False
        Me.grp05cBesGefahrenFeuer.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp05cBesGefahrenFeuer.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp05cBesGefahrenFeuer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05cBesGefahrenFeuer.Appearance.Options.UseBackColor = True
        Me.grp05cBesGefahrenFeuer.Appearance.Options.UseBorderColor = True
        Me.grp05cBesGefahrenFeuer.Appearance.Options.UseFont = True
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.Options.UseFont = True
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.Options.UseForeColor = True
        Me.grp05cBesGefahrenFeuer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.cmdAddBetriebsartUmgebung)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.objListeBetriebsartUmgebung)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.GenLabel15)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.optBetriebUmgebung)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.PictureBox12)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.GenLabel34)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.PictureBox14)
        Me.grp05cBesGefahrenFeuer.FireScrollEventOnMouseWheel = True
        Me.grp05cBesGefahrenFeuer.Label = "Gefahrenverhältnisse Feuer - Umgebung"
        Me.grp05cBesGefahrenFeuer.Location = New System.Drawing.Point(0, 966)
        Me.grp05cBesGefahrenFeuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05cBesGefahrenFeuer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05cBesGefahrenFeuer.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05cBesGefahrenFeuer.Name = "grp05cBesGefahrenFeuer"
        Me.grp05cBesGefahrenFeuer.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05cBesGefahrenFeuer.Size = New System.Drawing.Size(910, 195)
        Me.grp05cBesGefahrenFeuer.TabIndex = 5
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
        Me.cmdAddBetriebsartUmgebung.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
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
        Me.GenLabel15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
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
        Me.GenLabel34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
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
        Me.grp05bBesGefahrenFeuer.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp05bBesGefahrenFeuer.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp05bBesGefahrenFeuer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05bBesGefahrenFeuer.Appearance.Options.UseBackColor = True
        Me.grp05bBesGefahrenFeuer.Appearance.Options.UseBorderColor = True
        Me.grp05bBesGefahrenFeuer.Appearance.Options.UseFont = True
        Me.grp05bBesGefahrenFeuer.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05bBesGefahrenFeuer.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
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
        Me.grp05bBesGefahrenFeuer.Location = New System.Drawing.Point(0, 759)
        Me.grp05bBesGefahrenFeuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05bBesGefahrenFeuer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05bBesGefahrenFeuer.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05bBesGefahrenFeuer.Name = "grp05bBesGefahrenFeuer"
        Me.grp05bBesGefahrenFeuer.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05bBesGefahrenFeuer.Size = New System.Drawing.Size(910, 195)
        Me.grp05bBesGefahrenFeuer.TabIndex = 4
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
        Me.cmdAddBetriebsartInnerhalb.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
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
        Me.lblBetriebsartenInnerhalb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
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
        Me.lblFeuerBetrieb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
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
        'grp04ZusGefahren
        '
        Me.grp04ZusGefahren.AktivesPanel = False
        Me.grp04ZusGefahren.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp04ZusGefahren.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp04ZusGefahren.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04ZusGefahren.Appearance.Options.UseBackColor = True
        Me.grp04ZusGefahren.Appearance.Options.UseBorderColor = True
        Me.grp04ZusGefahren.Appearance.Options.UseFont = True
        Me.grp04ZusGefahren.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04ZusGefahren.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp04ZusGefahren.AppearanceCaption.Options.UseFont = True
        Me.grp04ZusGefahren.AppearanceCaption.Options.UseForeColor = True
        Me.grp04ZusGefahren.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04ZusGefahren.Controls.Add(Me.lblSprinkler)
        Me.grp04ZusGefahren.Controls.Add(Me.chkSprinkler)
        Me.grp04ZusGefahren.Controls.Add(Me.GenLabel4)
        Me.grp04ZusGefahren.Controls.Add(Me.lblCalc_Opt1_Unruhen)
        Me.grp04ZusGefahren.Controls.Add(Me.PictureBox3)
        Me.grp04ZusGefahren.Controls.Add(Me.GenLabel7)
        Me.grp04ZusGefahren.Controls.Add(Me.GenLabel8)
        Me.grp04ZusGefahren.Controls.Add(Me.unitCalc_Elementar_F)
        Me.grp04ZusGefahren.Controls.Add(Me.bsCalc_Elementar_ST)
        Me.grp04ZusGefahren.Controls.Add(Me.unitCalc_Fahrzeuganprall_F)
        Me.grp04ZusGefahren.Controls.Add(Me.bsCalc_Fahrzeuganprall_F)
        Me.grp04ZusGefahren.Controls.Add(Me.chkCalc_Opt3_Elementar)
        Me.grp04ZusGefahren.Controls.Add(Me.unitCalc_Unruhen_F)
        Me.grp04ZusGefahren.Controls.Add(Me.bsCalc_Unruhen_F)
        Me.grp04ZusGefahren.Controls.Add(Me.chkCalc_Opt2_Fahrzeuganprall)
        Me.grp04ZusGefahren.Controls.Add(Me.chkCalc_Opt1_Unruhen)
        Me.grp04ZusGefahren.FireScrollEventOnMouseWheel = True
        Me.grp04ZusGefahren.Label = "Zusätzlich versicherbare Gefahren (gemäß Ziffer 5.3)"
        Me.grp04ZusGefahren.Location = New System.Drawing.Point(0, 367)
        Me.grp04ZusGefahren.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04ZusGefahren.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04ZusGefahren.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04ZusGefahren.Name = "grp04ZusGefahren"
        Me.grp04ZusGefahren.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04ZusGefahren.Size = New System.Drawing.Size(910, 159)
        Me.grp04ZusGefahren.TabIndex = 2
        Me.grp04ZusGefahren.UseDisabledStatePainter = False
        '
        'lblSprinkler
        '
        Me.lblSprinkler.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSprinkler.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSprinkler.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSprinkler.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSprinkler.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSprinkler.Location = New System.Drawing.Point(28, 149)
        Me.lblSprinkler.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSprinkler.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSprinkler.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblSprinkler.Name = "lblSprinkler"
        Me.lblSprinkler.Size = New System.Drawing.Size(293, 28)
        Me.lblSprinkler.TabIndex = 14
        Me.lblSprinkler.Text = "Bestimmungswidriger Wasseraustritt aus Sprinkleranlagen"
        Me.lblSprinkler.Visible = False
        '
        'chkSprinkler
        '
        Me.chkSprinkler.Fehlermeldung = Nothing
        Me.chkSprinkler.IsError = False
        Me.chkSprinkler.IsPflichtfeld = False
        Me.chkSprinkler.KillCheckByDisabling = False
        Me.chkSprinkler.Location = New System.Drawing.Point(9, 147)
        Me.chkSprinkler.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkSprinkler.Name = "chkSprinkler"
        Me.chkSprinkler.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkSprinkler.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkSprinkler.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkSprinkler.Properties.Appearance.Options.UseBackColor = True
        Me.chkSprinkler.Properties.Appearance.Options.UseFont = True
        Me.chkSprinkler.Properties.Appearance.Options.UseForeColor = True
        Me.chkSprinkler.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSprinkler.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSprinkler.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkSprinkler.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkSprinkler.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkSprinkler.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkSprinkler.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkSprinkler.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSprinkler.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkSprinkler.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkSprinkler.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkSprinkler.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkSprinkler.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkSprinkler.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSprinkler.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkSprinkler.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkSprinkler.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkSprinkler.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkSprinkler.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkSprinkler.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSprinkler.Properties.Caption = ""
        Me.chkSprinkler.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkSprinkler.Size = New System.Drawing.Size(321, 19)
        Me.chkSprinkler.TabIndex = 13
        Me.chkSprinkler.Tag = "Save"
        Me.chkSprinkler.Visible = False
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel4.Location = New System.Drawing.Point(460, 29)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(20, 14)
        Me.GenLabel4.TabIndex = 5
        Me.GenLabel4.Text = "LW"
        Me.GenLabel4.ToolTip = "Leitungswasser"
        Me.GenLabel4.Visible = False
        '
        'lblCalc_Opt1_Unruhen
        '
        Me.lblCalc_Opt1_Unruhen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_Opt1_Unruhen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_Opt1_Unruhen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_Opt1_Unruhen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_Opt1_Unruhen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_Opt1_Unruhen.Location = New System.Drawing.Point(28, 54)
        Me.lblCalc_Opt1_Unruhen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_Opt1_Unruhen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_Opt1_Unruhen.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_Opt1_Unruhen.Name = "lblCalc_Opt1_Unruhen"
        Me.lblCalc_Opt1_Unruhen.Size = New System.Drawing.Size(293, 28)
        Me.lblCalc_Opt1_Unruhen.TabIndex = 1
        Me.lblCalc_Opt1_Unruhen.Text = "Innere Unruhen, Streik und Aussperrung, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "böswillige Beschädigung "
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox3.TabIndex = 464
        Me.PictureBox3.TabStop = False
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel7.Location = New System.Drawing.Point(580, 27)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    End Sub

End Class

Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGewerbe))
        Me.curCalc_GG_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_GG_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU.Properties.ReadOnly = True
        Me.curCalc_GG_VSU.Round1000 = False
        Me.curCalc_GG_VSU.ShowErrorMsg = True
        Me.curCalc_GG_VSU.ShowZeroValue = False
        Me.curCalc_GG_VSU.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU.TabIndex = 11
        Me.curCalc_GG_VSU.TabStop = False
        Me.lblCalc_GG_VSU4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_GG_VSU4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_GG_VSU4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_GG_VSU4.Location = New System.Drawing.Point(579, 512)
        Me.lblCalc_GG_VSU4.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_GG_VSU4.Name = "lblCalc_GG_VSU4"
        Me.lblCalc_GG_VSU4.Size = New System.Drawing.Size(134, 14)
        Me.lblCalc_GG_VSU4.TabIndex = 56
        Me.lblCalc_GG_VSU4.Text = "oder in einer Position"
        Me.lblCalc_GG_VSU4.Visible = False
        '
        'grp05cBesGefahrenFeuer
        '
        Me.grp05cBesGefahrenFeuer.AktivesPanel = False
        Me.grp05cBesGefahrenFeuer.Appearance.BackColor = Global.Tarifrechner.My.Resources.globalLayout.BACKGROUND_COLOR
        Me.grp05cBesGefahrenFeuer.Appearance.BorderColor = Global.Tarifrechner.My.Resources.globalLayout.BORDER_COLOR
        Me.grp05cBesGefahrenFeuer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05cBesGefahrenFeuer.Appearance.Options.UseBackColor = True
        Me.grp05cBesGefahrenFeuer.Appearance.Options.UseBorderColor = True
        Me.grp05cBesGefahrenFeuer.Appearance.Options.UseFont = True
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.ForeColor = Global.Tarifrechner.My.Resources.globalLayout.SELECTED_COLOR
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.Options.UseFont = True
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.Options.UseForeColor = True
        Me.grp05cBesGefahrenFeuer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.cmdAddBetriebsartUmgebung)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.objListeBetriebsartUmgebung)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.GenLabel15)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.optBetriebUmgebung)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.PictureBox28)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.GenLabel34)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.PictureBox29)
        Me.grp05cBesGefahrenFeuer.FireScrollEventOnMouseWheel = True
        Me.grp05cBesGefahrenFeuer.Label = "Gefahrenverhältnisse Feuer - Umgebung"
        Me.grp05cBesGefahrenFeuer.Location = New System.Drawing.Point(0, 1733)
        Me.grp05cBesGefahrenFeuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05cBesGefahrenFeuer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05cBesGefahrenFeuer.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05cBesGefahrenFeuer.Name = "grp05cBesGefahrenFeuer"
        Me.grp05cBesGefahrenFeuer.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05cBesGefahrenFeuer.Size = New System.Drawing.Size(944, 195)
        Me.grp05cBesGefahrenFeuer.TabIndex = 8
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
        'PictureBox28
        '
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(445, 36)
        Me.PictureBox28.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox28.TabIndex = 467
        Me.PictureBox28.TabStop = False
        Me.PictureBox28.Visible = False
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
        'PictureBox29
        '
        Me.PictureBox29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(919, 25)
        Me.PictureBox29.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox29.TabIndex = 461
        Me.PictureBox29.TabStop = False
        Me.PictureBox29.Visible = False
        '
        'grp05bBesGefahrenFeuer
        '
        Me.grp05bBesGefahrenFeuer.AktivesPanel = False
        Me.grp05bBesGefahrenFeuer.Appearance.BackColor = Global.Tarifrechner.My.Resources.globalLayout.BACKGROUND_COLOR
        Me.grp05bBesGefahrenFeuer.Appearance.BorderColor = Global.Tarifrechner.My.Resources.globalLayout.BORDER_COLOR
        Me.grp05bBesGefahrenFeuer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05bBesGefahrenFeuer.Appearance.Options.UseBackColor = True
        Me.grp05bBesGefahrenFeuer.Appearance.Options.UseBorderColor = True
        Me.grp05bBesGefahrenFeuer.Appearance.Options.UseFont = True
        Me.grp05bBesGefahrenFeuer.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05bBesGefahrenFeuer.AppearanceCaption.ForeColor = Global.Tarifrechner.My.Resources.globalLayout.SELECTED_COLOR
        Me.grp05bBesGefahrenFeuer.AppearanceCaption.Options.UseFont = True
        Me.grp05bBesGefahrenFeuer.AppearanceCaption.Options.UseForeColor = True
        Me.grp05bBesGefahrenFeuer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.cmdAddBetriebsartInnerhalb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.objListeBetriebsartInnerhalb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.lblBetriebsartenInnerhalb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.optBetriebInnerhalb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.infoFeuerBetrieb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.lblFeuerBetrieb)
        Me.grp05bBesGefahrenFeuer.Controls.Add(Me.PictureBox30)
        Me.grp05bBesGefahrenFeuer.FireScrollEventOnMouseWheel = True
        Me.grp05bBesGefahrenFeuer.Label = "Gefahrenverhältnisse Feuer - Innerhalb des Gebäudes"
        Me.grp05bBesGefahrenFeuer.Location = New System.Drawing.Point(0, 1526)
        Me.grp05bBesGefahrenFeuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05bBesGefahrenFeuer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05bBesGefahrenFeuer.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05bBesGefahrenFeuer.Name = "grp05bBesGefahrenFeuer"
        Me.grp05bBesGefahrenFeuer.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05bBesGefahrenFeuer.Size = New System.Drawing.Size(944, 195)
        Me.grp05bBesGefahrenFeuer.TabIndex = 7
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
        Me.objListeBetriebsartInnerhalb.ShowAnteil = False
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
        'PictureBox30
        '
        Me.PictureBox30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(919, 25)
        Me.PictureBox30.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox30.TabIndex = 461
        Me.PictureBox30.TabStop = False
        Me.PictureBox30.Visible = False
        '
        'grpCalc_1bKlauseln
        '
        Me.grpCalc_1bKlauseln.AktivesPanel = False
        Me.grpCalc_1bKlauseln.Appearance.BackColor = Global.Tarifrechner.My.Resources.globalLayout.BACKGROUND_COLOR
        Me.grpCalc_1bKlauseln.Appearance.BorderColor = Global.Tarifrechner.My.Resources.globalLayout.BORDER_COLOR
        Me.grpCalc_1bKlauseln.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_1bKlauseln.Appearance.Options.UseBackColor = True
        Me.grpCalc_1bKlauseln.Appearance.Options.UseBorderColor = True
        Me.grpCalc_1bKlauseln.Appearance.Options.UseFont = True
        Me.grpCalc_1bKlauseln.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_1bKlauseln.AppearanceCaption.ForeColor = Global.Tarifrechner.My.Resources.globalLayout.SELECTED_COLOR
        Me.grpCalc_1bKlauseln.AppearanceCaption.Options.UseFont = True
        Me.grpCalc_1bKlauseln.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalc_1bKlauseln.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpCalc_1bKlauseln.Controls.Add(Me.chkVSeKlauselTerror)
        Me.grpCalc_1bKlauseln.Controls.Add(Me.chkVSeKlausel3)
        Me.grpCalc_1bKlauseln.Controls.Add(Me.infoVSeKlauselTerror)
        Me.grpCalc_1bKlauseln.Controls.Add(Me.chkVSeKlausel2)
        Me.grpCalc_1bKlauseln.Controls.Add(Me.infoVSeKlausel3)
        Me.grpCalc_1bKlauseln.Controls.Add(Me.chkVSeKlausel1)
        Me.grpCalc_1bKlauseln.Controls.Add(Me.infoVSeKlausel2)
        Me.grpCalc_1bKlauseln.Controls.Add(Me.chkVSeSummarisch)
        Me.grpCalc_1bKlauseln.Controls.Add(Me.infoVSeKlausel1)
        Me.grpCalc_1bKlauseln.Controls.Add(Me.infoVSeSummarisch)
        Me.grpCalc_1bKlauseln.Enabled = False
        Me.grpCalc_1bKlauseln.FireScrollEventOnMouseWheel = True
        Me.grpCalc_1bKlauseln.Label = "Berechnungsmethoden/Versicherungsformen"
        Me.grpCalc_1bKlauseln.Location = New System.Drawing.Point(0, 415)
        Me.grpCalc_1bKlauseln.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_1bKlauseln.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_1bKlauseln.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_1bKlauseln.Name = "grpCalc_1bKlauseln"
        Me.grpCalc_1bKlauseln.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_1bKlauseln.Size = New System.Drawing.Size(944, 200)
        Me.grpCalc_1bKlauseln.TabIndex = 2
        Me.grpCalc_1bKlauseln.UseDisabledStatePainter = False
        '
        'chkVSeKlauselTerror
        '
        Me.chkVSeKlauselTerror.EditValue = True
        Me.chkVSeKlauselTerror.Enabled = False
        Me.chkVSeKlauselTerror.Fehlermeldung = Nothing
        Me.chkVSeKlauselTerror.IsError = False
        Me.chkVSeKlauselTerror.IsPflichtfeld = False
        Me.chkVSeKlauselTerror.KillCheckByDisabling = False
        Me.chkVSeKlauselTerror.Location = New System.Drawing.Point(9, 160)
        Me.chkVSeKlauselTerror.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkVSeKlauselTerror.Name = "chkVSeKlauselTerror"
        Me.chkVSeKlauselTerror.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkVSeKlauselTerror.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlauselTerror.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlauselTerror.Properties.Appearance.Options.UseBackColor = True
        Me.chkVSeKlauselTerror.Properties.Appearance.Options.UseFont = True
        Me.chkVSeKlauselTerror.Properties.Appearance.Options.UseForeColor = True
        Me.chkVSeKlauselTerror.Properties.Appearance.Options.UseTextOptions = True
        Me.chkVSeKlauselTerror.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlauselTerror.Properties.AutoWidth = True
        Me.chkVSeKlauselTerror.Properties.Caption = "Mitversicherung von Schäden durch Terrorakte"
        Me.chkVSeKlauselTerror.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkVSeKlauselTerror.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkVSeKlauselTerror.Size = New System.Drawing.Size(316, 19)
        Me.chkVSeKlauselTerror.TabIndex = 4
        Me.chkVSeKlauselTerror.Tag = "Save"
        '
        'chkVSeKlausel3
        '
        Me.chkVSeKlausel3.Enabled = False
        Me.chkVSeKlausel3.Fehlermeldung = Nothing
        Me.chkVSeKlausel3.IsError = False
        Me.chkVSeKlausel3.IsPflichtfeld = False
        Me.chkVSeKlausel3.KillCheckByDisabling = False
        Me.chkVSeKlausel3.Location = New System.Drawing.Point(9, 128)
        Me.chkVSeKlausel3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkVSeKlausel3.Name = "chkVSeKlausel3"
        Me.chkVSeKlausel3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkVSeKlausel3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlausel3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlausel3.Properties.Appearance.Options.UseBackColor = True
        Me.chkVSeKlausel3.Properties.Appearance.Options.UseFont = True
        Me.chkVSeKlausel3.Properties.Appearance.Options.UseForeColor = True
        Me.chkVSeKlausel3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkVSeKlausel3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlausel3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlausel3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlausel3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkVSeKlausel3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkVSeKlausel3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkVSeKlausel3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlausel3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlausel3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlausel3.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkVSeKlausel3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkVSeKlausel3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkVSeKlausel3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlausel3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlausel3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlausel3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkVSeKlausel3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkVSeKlausel3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkVSeKlausel3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlausel3.Properties.AutoWidth = True
        Me.chkVSeKlausel3.Properties.Caption = "Bruchteilversicherung"
        Me.chkVSeKlausel3.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkVSeKlausel3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkVSeKlausel3.Size = New System.Drawing.Size(158, 19)
        Me.chkVSeKlausel3.TabIndex = 3
        Me.chkVSeKlausel3.Tag = "Save"
        '
        'infoVSeKlauselTerror
        '
        Me.infoVSeKlauselTerror.Image = CType(resources.GetObject("infoVSeKlauselTerror.Image"), System.Drawing.Image)
        Me.infoVSeKlauselTerror.Location = New System.Drawing.Point(330, 162)
        Me.infoVSeKlauselTerror.Margin = New System.Windows.Forms.Padding(0)
        Me.infoVSeKlauselTerror.Name = "infoVSeKlauselTerror"
        Me.infoVSeKlauselTerror.Size = New System.Drawing.Size(14, 14)
        Me.infoVSeKlauselTerror.TabIndex = 461
        Me.infoVSeKlauselTerror.TabStop = False
        '
        'chkVSeKlausel2
        '
        Me.chkVSeKlausel2.Enabled = False
        Me.chkVSeKlausel2.Fehlermeldung = Nothing
        Me.chkVSeKlausel2.IsError = False
        Me.chkVSeKlausel2.IsPflichtfeld = False
        Me.chkVSeKlausel2.KillCheckByDisabling = False
        Me.chkVSeKlausel2.Location = New System.Drawing.Point(9, 96)
        Me.chkVSeKlausel2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkVSeKlausel2.Name = "chkVSeKlausel2"
        Me.chkVSeKlausel2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkVSeKlausel2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlausel2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlausel2.Properties.Appearance.Options.UseBackColor = True
        Me.chkVSeKlausel2.Properties.Appearance.Options.UseFont = True
        Me.chkVSeKlausel2.Properties.Appearance.Options.UseForeColor = True
        Me.chkVSeKlausel2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkVSeKlausel2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlausel2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlausel2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlausel2.Properties.AppearanceDisabled.Options.UseFont = True
        End Sub

End Class

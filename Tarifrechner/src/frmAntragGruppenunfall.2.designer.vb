Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'cmdRechenweg2
        '
        Me.cmdRechenweg2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdRechenweg2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdRechenweg2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdRechenweg2.Appearance.Options.UseBackColor = True
        Me.cmdRechenweg2.Appearance.Options.UseBorderColor = True
        Me.cmdRechenweg2.Appearance.Options.UseFont = True
        Me.cmdRechenweg2.Appearance.Options.UseForeColor = True
        Me.cmdRechenweg2.Caption = "Rechenweg"
        Me.cmdRechenweg2.CaptionAlignment = CType(2, DevExpress.XtraBars.BarItemCaptionAlignment)
        Me.cmdRechenweg2.Id = 27
        Me.cmdRechenweg2.Name = "cmdRechenweg2"
        '
        'objTabControl
        '
        Me.objTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.objTabControl.Appearance.BackColor = System.Drawing.Color.White
        Me.objTabControl.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.Appearance.Options.UseBackColor = True
        Me.objTabControl.Appearance.Options.UseFont = True
        Me.objTabControl.AppearancePage.Header.BackColor = System.Drawing.Color.White
        Me.objTabControl.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objTabControl.AppearancePage.Header.Options.UseBackColor = True
        Me.objTabControl.AppearancePage.Header.Options.UseFont = True
        Me.objTabControl.AppearancePage.Header.Options.UseForeColor = True
        Me.objTabControl.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabControl.AppearancePage.HeaderActive.BorderColor = System.Drawing.Color.Transparent
        Me.objTabControl.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objTabControl.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseBorderColor = True
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseFont = True
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.objTabControl.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.objTabControl.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.objTabControl.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.objTabControl.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.objTabControl.AppearancePage.PageClient.BackColor = System.Drawing.Color.White
        Me.objTabControl.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.objTabControl.AppearancePage.PageClient.Options.UseBackColor = True
        Me.objTabControl.AppearancePage.PageClient.Options.UseFont = True
        Me.objTabControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.objTabControl.Location = New System.Drawing.Point(6, 41)
        Me.objTabControl.LookAndFeel.SkinName = "Rentador"
        Me.objTabControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objTabControl.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabControl.Name = "objTabControl"
        Me.objTabControl.SelectedTabPage = Me.pg01KalkulationBetriebe
        Me.objTabControl.Size = New System.Drawing.Size(994, 654)
        Me.objTabControl.TabIndex = 5
        Me.objTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pg00Modell, Me.pg01KalkulationBetriebe, Me.pg01KalkulationSportverein, Me.pg01KalkulationVerein, Me.pg01KalkulationBauhelfer, Me.pg02Interessent, Me.pg03Versicherungsumfang, Me.pg04Vorversicherung, Me.pg05Vertrieb})
        '
        'pg01KalkulationBetriebe
        '
        Me.pg01KalkulationBetriebe.Controls.Add(Me.objTabKalkulationBetriebe)
        Me.pg01KalkulationBetriebe.Controls.Add(Me.grp00UberblickRisiken)
        Me.pg01KalkulationBetriebe.Controls.Add(Me.grpJahresbruttobeitraege)
        Me.pg01KalkulationBetriebe.FireScrollEventOnMouseWheel = True
        Me.pg01KalkulationBetriebe.Margin = New System.Windows.Forms.Padding(0)
        Me.pg01KalkulationBetriebe.Name = "pg01KalkulationBetriebe"
        Me.pg01KalkulationBetriebe.PageEnabled = False
        Me.pg01KalkulationBetriebe.Size = New System.Drawing.Size(989, 619)
        Me.pg01KalkulationBetriebe.Text = "Kalkulation (Betrieb)"
        '
        'objTabKalkulationBetriebe
        '
        Me.objTabKalkulationBetriebe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.objTabKalkulationBetriebe.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulationBetriebe.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.objTabKalkulationBetriebe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationBetriebe.Appearance.Options.UseBackColor = True
        Me.objTabKalkulationBetriebe.Appearance.Options.UseBorderColor = True
        Me.objTabKalkulationBetriebe.Appearance.Options.UseFont = True
        Me.objTabKalkulationBetriebe.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationBetriebe.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objTabKalkulationBetriebe.AppearancePage.Header.Options.UseFont = True
        Me.objTabKalkulationBetriebe.AppearancePage.Header.Options.UseForeColor = True
        Me.objTabKalkulationBetriebe.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationBetriebe.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.objTabKalkulationBetriebe.AppearancePage.HeaderActive.Options.UseFont = True
        Me.objTabKalkulationBetriebe.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.objTabKalkulationBetriebe.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationBetriebe.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.objTabKalkulationBetriebe.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.objTabKalkulationBetriebe.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.objTabKalkulationBetriebe.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationBetriebe.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.objTabKalkulationBetriebe.AppearancePage.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulationBetriebe.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationBetriebe.AppearancePage.PageClient.Options.UseBackColor = True
        Me.objTabKalkulationBetriebe.AppearancePage.PageClient.Options.UseFont = True
        Me.objTabKalkulationBetriebe.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.objTabKalkulationBetriebe.Location = New System.Drawing.Point(5, 84)
        Me.objTabKalkulationBetriebe.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.objTabKalkulationBetriebe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objTabKalkulationBetriebe.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabKalkulationBetriebe.Name = "objTabKalkulationBetriebe"
        Me.objTabKalkulationBetriebe.SelectedTabPage = Me.page01Risiken
        Me.objTabKalkulationBetriebe.Size = New System.Drawing.Size(979, 539)
        Me.objTabKalkulationBetriebe.TabIndex = 11
        Me.objTabKalkulationBetriebe.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.page01Risiken, Me.page02Leistungsumfang, Me.page03Beitragsermittlung})
        Me.objTabKalkulationBetriebe.TabStop = False
        '
        'page01Risiken
        '
        Me.page01Risiken.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.page01Risiken.Appearance.PageClient.Options.UseBackColor = True
        Me.page01Risiken.AutoScroll = True
        Me.page01Risiken.Controls.Add(Me.objGUVBetrieb)
        Me.page01Risiken.Name = "page01Risiken"
        Me.page01Risiken.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.page01Risiken.Size = New System.Drawing.Size(974, 504)
        Me.page01Risiken.Text = "Gruppen"
        '
        'objGUVBetrieb
        '
        Me.objGUVBetrieb.AutoSize = True
        Me.objGUVBetrieb.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objGUVBetrieb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGUVBetrieb.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGUVBetrieb.Location = New System.Drawing.Point(0, 3)
        Me.objGUVBetrieb.Name = "objGUVBetrieb"
        Me.objGUVBetrieb.Size = New System.Drawing.Size(949, 654)
        Me.objGUVBetrieb.TabIndex = 468
        '
        'page02Leistungsumfang
        '
        Me.page02Leistungsumfang.AutoScroll = True
        Me.page02Leistungsumfang.Controls.Add(Me.cmd02Auf)
        Me.page02Leistungsumfang.Controls.Add(Me.cmd02Zu)
        Me.page02Leistungsumfang.Name = "page02Leistungsumfang"
        Me.page02Leistungsumfang.PageEnabled = False
        Me.page02Leistungsumfang.Size = New System.Drawing.Size(974, 504)
        Me.page02Leistungsumfang.Text = "Leistungsumfang"
        '
        'cmd02Auf
        '
        Me.cmd02Auf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd02Auf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmd02Auf.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmd02Auf.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmd02Auf.Appearance.Options.UseBackColor = True
        Me.cmd02Auf.Appearance.Options.UseFont = True
        Me.cmd02Auf.Appearance.Options.UseForeColor = True
        Me.cmd02Auf.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd02Auf.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd02Auf.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmd02Auf.Location = New System.Drawing.Point(570, 5)
        Me.cmd02Auf.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmd02Auf.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd02Auf.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmd02Auf.Name = "cmd02Auf"
        Me.cmd02Auf.Size = New System.Drawing.Size(173, 20)
        Me.cmd02Auf.TabIndex = 15
        Me.cmd02Auf.Text = "Alle Gruppen aufklappen"
        '
        'cmd02Zu
        '
        Me.cmd02Zu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd02Zu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmd02Zu.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmd02Zu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmd02Zu.Appearance.Options.UseBackColor = True
        Me.cmd02Zu.Appearance.Options.UseFont = True
        Me.cmd02Zu.Appearance.Options.UseForeColor = True
        Me.cmd02Zu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd02Zu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd02Zu.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmd02Zu.Location = New System.Drawing.Point(753, 5)
        Me.cmd02Zu.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmd02Zu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd02Zu.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmd02Zu.Name = "cmd02Zu"
        Me.cmd02Zu.Size = New System.Drawing.Size(170, 20)
        Me.cmd02Zu.TabIndex = 14
        Me.cmd02Zu.Text = "Alle Gruppen zuklappen"
        '
        'page03Beitragsermittlung
        '
        Me.page03Beitragsermittlung.Controls.Add(Me.GenGroupBox5)
        Me.page03Beitragsermittlung.Name = "page03Beitragsermittlung"
        Me.page03Beitragsermittlung.Size = New System.Drawing.Size(974, 504)
        Me.page03Beitragsermittlung.Text = "Beitragsermittlung"
        '
        'GenGroupBox5
        '
        Me.GenGroupBox5.AktivesPanel = True
        Me.GenGroupBox5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenGroupBox5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GenGroupBox5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox5.Appearance.Options.UseBackColor = True
        Me.GenGroupBox5.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox5.Appearance.Options.UseFont = True
        Me.GenGroupBox5.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenGroupBox5.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenGroupBox5.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox5.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GenGroupBox5.Controls.Add(Me.GenLabel11)
        Me.GenGroupBox5.Controls.Add(Me.curBruttojahresbeitragB)
        Me.GenGroupBox5.Controls.Add(Me.GenLabelEUR9)
        Me.GenGroupBox5.Controls.Add(Me.GenLabel9)
        Me.GenGroupBox5.Controls.Add(Me.curNettojahresbeitragB)
        Me.GenGroupBox5.Controls.Add(Me.GenLabelEUR8)
        Me.GenGroupBox5.Controls.Add(Me.GenLabel8)
        Me.GenGroupBox5.Controls.Add(Me.perDauernachlassB)
        Me.GenGroupBox5.Controls.Add(Me.GenLabelEUR7)
        Me.GenGroupBox5.Controls.Add(Me.GenLabel7)
        Me.GenGroupBox5.Controls.Add(Me.perSondernachlassB)
        Me.GenGroupBox5.Controls.Add(Me.GenLabelEUR6)
        Me.GenGroupBox5.Controls.Add(Me.GenLabel6)
        Me.GenGroupBox5.Controls.Add(Me.perRisikozuschlagB)
        Me.GenGroupBox5.Controls.Add(Me.GenLabelEUR5)
        Me.GenGroupBox5.Controls.Add(Me.GenLabel5)
        Me.GenGroupBox5.Controls.Add(Me.curBeitragssummeB)
        Me.GenGroupBox5.Controls.Add(Me.GenLabelEUR4)
        Me.GenGroupBox5.Controls.Add(Me.GenLabel4)
        Me.GenGroupBox5.Controls.Add(Me.intAnzPersonenB)
        Me.GenGroupBox5.Label = "Beitragsermittlung"
        Me.GenGroupBox5.Location = New System.Drawing.Point(1, 5)
        Me.GenGroupBox5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox5.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox5.Name = "GenGroupBox5"
        Me.GenGroupBox5.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox5.Size = New System.Drawing.Size(968, 299)
        Me.GenGroupBox5.TabIndex = 2
        '
        'GenLabel11
        '
        Me.GenLabel11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel11.Location = New System.Drawing.Point(17, 260)
        Me.GenLabel11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel11.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel11.Name = "GenLabel11"
        Me.GenLabel11.Size = New System.Drawing.Size(124, 14)
        Me.GenLabel11.TabIndex = 39
        Me.GenLabel11.Text = "Bruttojahresbeitrag"
        '
        'curBruttojahresbeitragB
        '
        Me.curBruttojahresbeitragB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttojahresbeitragB.EditValue = ""
        Me.curBruttojahresbeitragB.Fehlermeldung = Nothing
        Me.curBruttojahresbeitragB.HideValueByDisabling = False
        Me.curBruttojahresbeitragB.IsError = False
        Me.curBruttojahresbeitragB.IsPflichtfeld = False
        Me.curBruttojahresbeitragB.IsReadOnly = True
        Me.curBruttojahresbeitragB.KillValueByDisabling = True
        Me.curBruttojahresbeitragB.Location = New System.Drawing.Point(231, 256)
        Me.curBruttojahresbeitragB.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttojahresbeitragB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttojahresbeitragB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttojahresbeitragB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttojahresbeitragB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttojahresbeitragB.Name = "curBruttojahresbeitragB"
        Me.curBruttojahresbeitragB.NullByDisabled = True
        Me.curBruttojahresbeitragB.NumericFormat = "n2"
        Me.curBruttojahresbeitragB.Precision = 2
        Me.curBruttojahresbeitragB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttojahresbeitragB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttojahresbeitragB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttojahresbeitragB.Properties.Appearance.Options.UseFont = True
        Me.curBruttojahresbeitragB.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttojahresbeitragB.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttojahresbeitragB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttojahresbeitragB.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttojahresbeitragB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttojahresbeitragB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttojahresbeitragB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttojahresbeitragB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttojahresbeitragB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttojahresbeitragB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttojahresbeitragB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttojahresbeitragB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttojahresbeitragB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttojahresbeitragB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttojahresbeitragB.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttojahresbeitragB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttojahresbeitragB.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttojahresbeitragB.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttojahresbeitragB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttojahresbeitragB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttojahresbeitragB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttojahresbeitragB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttojahresbeitragB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttojahresbeitragB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttojahresbeitragB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttojahresbeitragB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttojahresbeitragB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttojahresbeitragB.Properties.AutoHeight = False
        Me.curBruttojahresbeitragB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBruttojahresbeitragB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttojahresbeitragB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttojahresbeitragB.Properties.ReadOnly = True
        Me.curBruttojahresbeitragB.Round1000 = False
        Me.curBruttojahresbeitragB.ShowErrorMsg = True
        Me.curBruttojahresbeitragB.ShowZeroValue = False
        Me.curBruttojahresbeitragB.Size = New System.Drawing.Size(80, 25)
        Me.curBruttojahresbeitragB.TabIndex = 40
        Me.curBruttojahresbeitragB.TabStop = False
        '
        'GenLabelEUR9
        '
        Me.GenLabelEUR9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR9.Location = New System.Drawing.Point(315, 260)
        Me.GenLabelEUR9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR9.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR9.Name = "GenLabelEUR9"
        Me.GenLabelEUR9.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR9.TabIndex = 41
        Me.GenLabelEUR9.Text = "€"
        '
        'GenLabel9
        '
        Me.GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel9.Location = New System.Drawing.Point(17, 228)
        Me.GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(120, 14)
        Me.GenLabel9.TabIndex = 36
        Me.GenLabel9.Text = "Nettojahresbeitrag"
        '
        'curNettojahresbeitragB
        '
        Me.curNettojahresbeitragB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNettojahresbeitragB.EditValue = ""
        Me.curNettojahresbeitragB.Fehlermeldung = Nothing
        Me.curNettojahresbeitragB.HideValueByDisabling = False
        Me.curNettojahresbeitragB.IsError = False
        Me.curNettojahresbeitragB.IsPflichtfeld = False
        Me.curNettojahresbeitragB.IsReadOnly = True
        Me.curNettojahresbeitragB.KillValueByDisabling = True
        Me.curNettojahresbeitragB.Location = New System.Drawing.Point(231, 224)
        Me.curNettojahresbeitragB.Margin = New System.Windows.Forms.Padding(10, 20, 4, 3)
        Me.curNettojahresbeitragB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curNettojahresbeitragB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNettojahresbeitragB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNettojahresbeitragB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curNettojahresbeitragB.Name = "curNettojahresbeitragB"
        Me.curNettojahresbeitragB.NullByDisabled = True
        Me.curNettojahresbeitragB.NumericFormat = "n2"
        Me.curNettojahresbeitragB.Precision = 2
        Me.curNettojahresbeitragB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNettojahresbeitragB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curNettojahresbeitragB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNettojahresbeitragB.Properties.Appearance.Options.UseFont = True
        Me.curNettojahresbeitragB.Properties.Appearance.Options.UseForeColor = True
        Me.curNettojahresbeitragB.Properties.Appearance.Options.UseTextOptions = True
        Me.curNettojahresbeitragB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curNettojahresbeitragB.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curNettojahresbeitragB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNettojahresbeitragB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curNettojahresbeitragB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNettojahresbeitragB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNettojahresbeitragB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNettojahresbeitragB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNettojahresbeitragB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNettojahresbeitragB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curNettojahresbeitragB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curNettojahresbeitragB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNettojahresbeitragB.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNettojahresbeitragB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNettojahresbeitragB.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curNettojahresbeitragB.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curNettojahresbeitragB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNettojahresbeitragB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curNettojahresbeitragB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNettojahresbeitragB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNettojahresbeitragB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNettojahresbeitragB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNettojahresbeitragB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNettojahresbeitragB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNettojahresbeitragB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNettojahresbeitragB.Properties.AutoHeight = False
        Me.curNettojahresbeitragB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNettojahresbeitragB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNettojahresbeitragB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNettojahresbeitragB.Properties.ReadOnly = True
        Me.curNettojahresbeitragB.Round1000 = False
        Me.curNettojahresbeitragB.ShowErrorMsg = True
        Me.curNettojahresbeitragB.ShowZeroValue = False
        Me.curNettojahresbeitragB.Size = New System.Drawing.Size(80, 25)
        Me.curNettojahresbeitragB.TabIndex = 37
        Me.curNettojahresbeitragB.TabStop = False
        '
        'GenLabelEUR8
        '
        Me.GenLabelEUR8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR8.Location = New System.Drawing.Point(315, 228)
        Me.GenLabelEUR8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR8.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR8.Name = "GenLabelEUR8"
        Me.GenLabelEUR8.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR8.TabIndex = 38
        Me.GenLabelEUR8.Text = "€"
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel8.Location = New System.Drawing.Point(17, 180)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(93, 14)
        Me.GenLabel8.TabIndex = 33
        Me.GenLabel8.Text = "Dauernachlass"
        '
        'perDauernachlassB
        '
        Me.perDauernachlassB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perDauernachlassB.EditValue = ""
        Me.perDauernachlassB.Fehlermeldung = Nothing
        Me.perDauernachlassB.HideValueByDisabling = False
        Me.perDauernachlassB.IsError = False
        Me.perDauernachlassB.IsPflichtfeld = False
        Me.perDauernachlassB.IsReadOnly = True
        Me.perDauernachlassB.KillValueByDisabling = True
        Me.perDauernachlassB.Location = New System.Drawing.Point(231, 176)
        Me.perDauernachlassB.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perDauernachlassB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perDauernachlassB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perDauernachlassB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perDauernachlassB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perDauernachlassB.Name = "perDauernachlassB"
        Me.perDauernachlassB.NullByDisabled = True
        Me.perDauernachlassB.NumericFormat = "n0"
        Me.perDauernachlassB.Precision = 0
        Me.perDauernachlassB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perDauernachlassB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perDauernachlassB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlassB.Properties.Appearance.Options.UseFont = True
        Me.perDauernachlassB.Properties.Appearance.Options.UseForeColor = True
        Me.perDauernachlassB.Properties.Appearance.Options.UseTextOptions = True
        Me.perDauernachlassB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perDauernachlassB.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perDauernachlassB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perDauernachlassB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perDauernachlassB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlassB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perDauernachlassB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perDauernachlassB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perDauernachlassB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perDauernachlassB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perDauernachlassB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perDauernachlassB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlassB.Properties.AppearanceFocused.Options.UseFont = True
        Me.perDauernachlassB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perDauernachlassB.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perDauernachlassB.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perDauernachlassB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perDauernachlassB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perDauernachlassB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlassB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perDauernachlassB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perDauernachlassB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perDauernachlassB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perDauernachlassB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perDauernachlassB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perDauernachlassB.Properties.AutoHeight = False
        Me.perDauernachlassB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perDauernachlassB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perDauernachlassB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perDauernachlassB.Properties.ReadOnly = True
        Me.perDauernachlassB.Round1000 = False
        Me.perDauernachlassB.ShowErrorMsg = True
        Me.perDauernachlassB.ShowZeroValue = False
        Me.perDauernachlassB.Size = New System.Drawing.Size(80, 25)
        Me.perDauernachlassB.TabIndex = 34
        Me.perDauernachlassB.TabStop = False
        '
        'GenLabelEUR7
        '
        Me.GenLabelEUR7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR7.Location = New System.Drawing.Point(315, 180)
        Me.GenLabelEUR7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR7.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR7.Name = "GenLabelEUR7"
        Me.GenLabelEUR7.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR7.TabIndex = 35
        Me.GenLabelEUR7.Text = "%"
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel7.Location = New System.Drawing.Point(17, 148)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(100, 14)
        Me.GenLabel7.TabIndex = 30
        Me.GenLabel7.Text = "Sondernachlass"
        '
        'perSondernachlassB
        '
        Me.perSondernachlassB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlassB.EditValue = ""
        Me.perSondernachlassB.Fehlermeldung = Nothing
        Me.perSondernachlassB.HideValueByDisabling = False
        Me.perSondernachlassB.IsError = False
        Me.perSondernachlassB.IsPflichtfeld = False
        Me.perSondernachlassB.IsReadOnly = False
        Me.perSondernachlassB.KillValueByDisabling = True
    End Sub

End Class

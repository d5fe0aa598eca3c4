Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Windows Form-Designer erfordert diese Prozedur.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragGruppenunfall))
        Me.GenLabel28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel28.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel28.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel28.Name = "GenLabel28"
        Me.GenLabel28.Size = New System.Drawing.Size(106, 16)
        Me.GenLabel28.TabIndex = 0
        Me.GenLabel28.Text = "GUV"
        Me.curBauhelferJahresbrutto.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBauhelferJahresbrutto.EditValue = ""
        Me.curBauhelferJahresbrutto.Fehlermeldung = Nothing
        Me.curBauhelferJahresbrutto.HideValueByDisabling = False
        Me.curBauhelferJahresbrutto.IsError = False
        Me.curBauhelferJahresbrutto.IsPflichtfeld = False
        Me.curBauhelferJahresbrutto.IsReadOnly = True
        Me.curBauhelferJahresbrutto.KillValueByDisabling = True
        Me.curBauhelferJahresbrutto.Location = New System.Drawing.Point(127, 32)
        Me.curBauhelferJahresbrutto.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBauhelferJahresbrutto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBauhelferJahresbrutto.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBauhelferJahresbrutto.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBauhelferJahresbrutto.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBauhelferJahresbrutto.Name = "curBauhelferJahresbrutto"
        Me.curBauhelferJahresbrutto.NullByDisabled = True
        Me.curBauhelferJahresbrutto.NumericFormat = "n2"
        Me.curBauhelferJahresbrutto.Precision = 2
        Me.curBauhelferJahresbrutto.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBauhelferJahresbrutto.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferJahresbrutto.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferJahresbrutto.Properties.Appearance.Options.UseFont = True
        Me.curBauhelferJahresbrutto.Properties.Appearance.Options.UseForeColor = True
        Me.curBauhelferJahresbrutto.Properties.Appearance.Options.UseTextOptions = True
        Me.curBauhelferJahresbrutto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBauhelferJahresbrutto.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBauhelferJahresbrutto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBauhelferJahresbrutto.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferJahresbrutto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferJahresbrutto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBauhelferJahresbrutto.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferJahresbrutto.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferJahresbrutto.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBauhelferJahresbrutto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBauhelferJahresbrutto.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferJahresbrutto.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferJahresbrutto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBauhelferJahresbrutto.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.curBauhelferJahresbrutto.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBauhelferJahresbrutto.Properties.AutoHeight = False
        Me.curBauhelferJahresbrutto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBauhelferJahresbrutto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBauhelferJahresbrutto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBauhelferJahresbrutto.Properties.ReadOnly = True
        Me.curBauhelferJahresbrutto.Round1000 = False
        Me.curBauhelferJahresbrutto.ShowErrorMsg = True
        Me.curBauhelferJahresbrutto.ShowZeroValue = False
        Me.curBauhelferJahresbrutto.Size = New System.Drawing.Size(80, 25)
        Me.curBauhelferJahresbrutto.TabIndex = 1
        Me.curBauhelferJahresbrutto.TabStop = False
        Me.GenLabelEUR21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenLabelEUR21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR21.Location = New System.Drawing.Point(211, 36)
        Me.GenLabelEUR21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR21.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR21.Name = "GenLabelEUR21"
        Me.GenLabelEUR21.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR21.TabIndex = 2
        Me.GenLabelEUR21.Text = "€"
        Me.pg02Interessent.AutoScroll = True
        Me.pg02Interessent.Controls.Add(Me.objInteressent)
        Me.pg02Interessent.Name = "pg02Interessent"
        Me.pg02Interessent.Size = New System.Drawing.Size(989, 619)
        Me.pg02Interessent.Text = "Interessent"
        Me.objInteressent.AutoSize = True
        Me.objInteressent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objInteressent.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objInteressent.InteressentAusDatenbank = False
        Me.objInteressent.InteressentenVerwaltung = False
        Me.objInteressent.IsPrivat = False
        Me.objInteressent.IsVerein = False
        Me.objInteressent.Location = New System.Drawing.Point(5, 5)
        Me.objInteressent.Name = "objInteressent"
        Me.objInteressent.Size = New System.Drawing.Size(949, 1053)
        Me.objInteressent.TabIndex = 0
        Me.pg03Versicherungsumfang.AutoScroll = True
        Me.pg03Versicherungsumfang.Controls.Add(Me.objAllgemeineFragen)
        Me.pg03Versicherungsumfang.FireScrollEventOnMouseWheel = True
        Me.pg03Versicherungsumfang.Name = "pg03Versicherungsumfang"
        Me.pg03Versicherungsumfang.Size = New System.Drawing.Size(989, 619)
        Me.pg03Versicherungsumfang.Text = "Antragsfragen"
        Me.objAllgemeineFragen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objAllgemeineFragen.DarfLängerAls1Jahr364Tage = True
        Me.objAllgemeineFragen.DarfUnterjährig = True
        Me.objAllgemeineFragen.Dauer = Nothing
        Me.objAllgemeineFragen.Einmalbeitrag = False
        Me.objAllgemeineFragen.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objAllgemeineFragen.Location = New System.Drawing.Point(5, 5)
        Me.objAllgemeineFragen.Name = "objAllgemeineFragen"
        Me.objAllgemeineFragen.RisikoAnschrift = False
        Me.objAllgemeineFragen.Size = New System.Drawing.Size(949, 1500)
        Me.objAllgemeineFragen.TabIndex = 0
        Me.pg04Vorversicherung.AutoScroll = True
        Me.pg04Vorversicherung.Controls.Add(Me.objVorversicherungenVorschaeden)
        Me.pg04Vorversicherung.FireScrollEventOnMouseWheel = True
        Me.pg04Vorversicherung.Name = "pg04Vorversicherung"
        Me.pg04Vorversicherung.Size = New System.Drawing.Size(989, 619)
        Me.pg04Vorversicherung.Text = "Vorversicherung/Vorschäden"
        Me.objVorversicherungenVorschaeden.AutoSize = True
        Me.objVorversicherungenVorschaeden.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objVorversicherungenVorschaeden.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objVorversicherungenVorschaeden.Location = New System.Drawing.Point(5, 5)
        Me.objVorversicherungenVorschaeden.Name = "objVorversicherungenVorschaeden"
        Me.objVorversicherungenVorschaeden.Size = New System.Drawing.Size(949, 426)
        Me.objVorversicherungenVorschaeden.TabIndex = 0
        Me.pg05Vertrieb.AutoScroll = True
        Me.pg05Vertrieb.Controls.Add(Me.objAnlagenauswahl)
        Me.pg05Vertrieb.Controls.Add(Me.grpDruck)
        Me.pg05Vertrieb.Controls.Add(Me.objVertrieb)
        Me.pg05Vertrieb.FireScrollEventOnMouseWheel = True
        Me.pg05Vertrieb.Name = "pg05Vertrieb"
        Me.pg05Vertrieb.Size = New System.Drawing.Size(989, 619)
        Me.pg05Vertrieb.Text = "Druckauswahl"
        Me.objAnlagenauswahl.Antrag = False
        Me.objAnlagenauswahl.AnzDocs = 0
        Me.objAnlagenauswahl.AutoSize = True
        Me.objAnlagenauswahl.BackColor = System.Drawing.Color.Transparent
        Me.objAnlagenauswahl.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objAnlagenauswahl.Fragebogen = False
        Me.objAnlagenauswahl.FragebogenGaststaetten = False
        Me.objAnlagenauswahl.FragebogenPDF = False
        Me.objAnlagenauswahl.HatUnfallHilfe = False
        Me.objAnlagenauswahl.Is11112 = False
        Me.objAnlagenauswahl.IsAH1156 = False
        Me.objAnlagenauswahl.IsAH1206 = False
        Me.objAnlagenauswahl.IsAH1256 = False
        Me.objAnlagenauswahl.IsAH1706 = False
        Me.objAnlagenauswahl.IsAH1756 = False
        Me.objAnlagenauswahl.IsAH1806 = False
        Me.objAnlagenauswahl.IsAH1856 = False
        Me.objAnlagenauswahl.IsBUklein = False
        Me.objAnlagenauswahl.IsBUmittel = False
        Me.objAnlagenauswahl.IsED = False
        Me.objAnlagenauswahl.IsEDFragebogen = False
        Me.objAnlagenauswahl.IsELEM = False
        Me.objAnlagenauswahl.IsF = False
        Me.objAnlagenauswahl.IsGaststaette = False
        Me.objAnlagenauswahl.IsGL = False
        Me.objAnlagenauswahl.IsHaft = False
        Me.objAnlagenauswahl.IsHaupttarif = False
        Me.objAnlagenauswahl.IsHeilwesen = False
        Me.objAnlagenauswahl.IsLW = False
        Me.objAnlagenauswahl.IsPHV = False
        Me.objAnlagenauswahl.IsSach = False
        Me.objAnlagenauswahl.IsSELEKTA = False
        Me.objAnlagenauswahl.IsSpezial = False
        Me.objAnlagenauswahl.IsSpezialBuero = False
        Me.objAnlagenauswahl.IsSpezialGastro = False
        Me.objAnlagenauswahl.IsSpezialLebensmittel = False
        Me.objAnlagenauswahl.IsST = False
        Me.objAnlagenauswahl.IstBasis = False
        Me.objAnlagenauswahl.IstBauhelfer = False
        Me.objAnlagenauswahl.IstKomfort = False
        Me.objAnlagenauswahl.IstMehrkosten = False
        Me.objAnlagenauswahl.IsTR = False
        Me.objAnlagenauswahl.IstSportverein = False
        Me.objAnlagenauswahl.IsTV = False
        Me.objAnlagenauswahl.IsVDS2008 = False
        Me.objAnlagenauswahl.IsVDS2038 = False
        Me.objAnlagenauswahl.IsVDS2046 = False
        Me.objAnlagenauswahl.IsVDS2047 = False
        Me.objAnlagenauswahl.IsVDS2056 = False
        Me.objAnlagenauswahl.IsVDS2079 = False
        Me.objAnlagenauswahl.Juwelier = False
        Me.objAnlagenauswahl.Location = New System.Drawing.Point(3, 153)
        Me.objAnlagenauswahl.Name = "objAnlagenauswahl"
        Me.objAnlagenauswahl.RKZ = Nothing
        Me.objAnlagenauswahl.Size = New System.Drawing.Size(952, 88)
        Me.objAnlagenauswahl.TabIndex = 5
        Me.objAnlagenauswahl.Vorschlag = False
        Me.grpDruck.AktivesPanel = True
        Me.grpDruck.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpDruck.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpDruck.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDruck.Appearance.Options.UseBackColor = True
        Me.grpDruck.Appearance.Options.UseBorderColor = True
        Me.grpDruck.Appearance.Options.UseFont = True
        Me.grpDruck.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDruck.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpDruck.AppearanceCaption.Options.UseFont = True
        Me.grpDruck.AppearanceCaption.Options.UseForeColor = True
        Me.grpDruck.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpDruck.Controls.Add(Me.optDruckprozess)
        Me.grpDruck.Controls.Add(Me.PictureBox2)
        Me.grpDruck.FireScrollEventOnMouseWheel = True
        Me.grpDruck.Label = "Dokumenterstellung"
        Me.grpDruck.Location = New System.Drawing.Point(5, 5)
        Me.grpDruck.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpDruck.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpDruck.Margin = New System.Windows.Forms.Padding(5)
        Me.grpDruck.Name = "grpDruck"
        Me.grpDruck.Padding = New System.Windows.Forms.Padding(5)
        Me.grpDruck.Size = New System.Drawing.Size(944, 140)
        Me.grpDruck.TabIndex = 4
        Me.optDruckprozess.EditValue = CType(1, Short)
        Me.optDruckprozess.Location = New System.Drawing.Point(17, 30)
        Me.optDruckprozess.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optDruckprozess.Name = "optDruckprozess"
        Me.optDruckprozess.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optDruckprozess.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optDruckprozess.Properties.Appearance.Options.UseBackColor = True
        Me.optDruckprozess.Properties.Appearance.Options.UseFont = True
        Me.optDruckprozess.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optDruckprozess.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Vorschlag"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Antrag (ohne vorläufige Deckungszusage)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Antrag mit vorl. Deckungszusage"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "vorläufige Deckungszusage")})
        Me.optDruckprozess.Size = New System.Drawing.Size(454, 95)
        Me.optDruckprozess.TabIndex = 0
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        Me.objVertrieb.Anschrift1_1 = Nothing
        Me.objVertrieb.Anschrift1_2 = Nothing
        Me.objVertrieb.AutoSize = True
        Me.objVertrieb.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objVertrieb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objVertrieb.EMail1 = Nothing
        Me.objVertrieb.EMail2 = Nothing
        Me.objVertrieb.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objVertrieb.Internet1 = Nothing
        Me.objVertrieb.Location = New System.Drawing.Point(5, 246)
        Me.objVertrieb.Mobil1 = Nothing
        Me.objVertrieb.Name = "objVertrieb"
        Me.objVertrieb.NameVermittler1 = Nothing
        Me.objVertrieb.NameVermittler2 = Nothing
        Me.objVertrieb.PLZ_Ort1 = Nothing
        Me.objVertrieb.Size = New System.Drawing.Size(949, 376)
        Me.objVertrieb.TabIndex = 0
        Me.objVertrieb.Telefax1 = Nothing
        Me.objVertrieb.Telefax2 = Nothing
        Me.objVertrieb.Telefon1 = Nothing
        Me.objVertrieb.Telefon2 = Nothing
        Me.objVertrieb.Vermittler1 = Nothing
        Me.objVertrieb.Vermittler2 = Nothing
        Me.objVertrieb.Vertrieb1 = Nothing
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1006, 699)
        Me.Controls.Add(Me.objTabControl)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmAntragGruppenunfall"
        Me.Text = "Gruppen-Unfallversicherung"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabControl.ResumeLayout(False)
        Me.pg01KalkulationBetriebe.ResumeLayout(False)
        CType(Me.objTabKalkulationBetriebe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabKalkulationBetriebe.ResumeLayout(False)
        Me.page01Risiken.ResumeLayout(False)
        Me.page01Risiken.PerformLayout()
        Me.page02Leistungsumfang.ResumeLayout(False)
        Me.page03Beitragsermittlung.ResumeLayout(False)
        CType(Me.GenGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox5.ResumeLayout(False)
        Me.GenGroupBox5.PerformLayout()
        CType(Me.curBruttojahresbeitragB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNettojahresbeitragB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perDauernachlassB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSondernachlassB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perRisikozuschlagB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragssummeB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intAnzPersonenB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp00UberblickRisiken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp00UberblickRisiken.ResumeLayout(False)
        Me.grp00UberblickRisiken.PerformLayout()
        CType(Me.grpJahresbruttobeitraege, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpJahresbruttobeitraege.ResumeLayout(False)
        Me.grpJahresbruttobeitraege.PerformLayout()
        CType(Me.curGUVBruttoBetriebe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pg00Modell.ResumeLayout(False)
        CType(Me.GenGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox8.ResumeLayout(False)
        Me.GenGroupBox8.PerformLayout()
        CType(Me.grpModell3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpModell3.ResumeLayout(False)
        Me.grpModell3.PerformLayout()
        CType(Me.grpModell2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpModell2.ResumeLayout(False)
        Me.grpModell2.PerformLayout()
        CType(Me.grpModell1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpModell1.ResumeLayout(False)
        Me.grpModell1.PerformLayout()
        Me.pg01KalkulationSportverein.ResumeLayout(False)
        CType(Me.objTabKalkulationSportvereine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabKalkulationSportvereine.ResumeLayout(False)
        Me.page11Risiken.ResumeLayout(False)
        Me.page11Risiken.PerformLayout()
        Me.page12Leistungsumfang.ResumeLayout(False)
        Me.page13Leistungsumfang.ResumeLayout(False)
        Me.page14Beitragsermittlung.ResumeLayout(False)
        CType(Me.GenGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox6.ResumeLayout(False)
        Me.GenGroupBox6.PerformLayout()
        CType(Me.curBruttojahresbeitragSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNettojahresbeitragSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perDauernachlassSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSondernachlassSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perRisikozuschlagSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragssummeSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intAnzPersonenSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox1.ResumeLayout(False)
        Me.GenGroupBox1.PerformLayout()
        CType(Me.GenGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox2.ResumeLayout(False)
        Me.GenGroupBox2.PerformLayout()
        CType(Me.curGUVBruttoSportvereine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pg01KalkulationVerein.ResumeLayout(False)
        CType(Me.objTabKalkulationVereine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabKalkulationVereine.ResumeLayout(False)
        Me.page21Risiken.ResumeLayout(False)
        Me.page21Risiken.PerformLayout()
        Me.page22Leistungsumfang.ResumeLayout(False)
        Me.page23Leistungsumfang.ResumeLayout(False)
        Me.page24Beitragsermittlung.ResumeLayout(False)
        CType(Me.GenGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox7.ResumeLayout(False)
        Me.GenGroupBox7.PerformLayout()
        CType(Me.curBruttojahresbeitragV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNettojahresbeitragV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perDauernachlassV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSondernachlassV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perRisikozuschlagV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragssummeV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intAnzPersonenV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox3.ResumeLayout(False)
        Me.GenGroupBox3.PerformLayout()
        CType(Me.GenGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox4.ResumeLayout(False)
        Me.GenGroupBox4.PerformLayout()
        CType(Me.curGUVBruttoVereine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pg01KalkulationBauhelfer.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabBauhelfer1.ResumeLayout(False)
        CType(Me.grpBauhelfer03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBauhelfer03.ResumeLayout(False)
        Me.grpBauhelfer03.PerformLayout()
        CType(Me.curNJBModell6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNJBModell5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNJBModell4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNJBModell3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNJBModell2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNJBModell1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBInvaliditätBei100Prozent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optModellBauhelfer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoBauhelfer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBauhelfer05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBauhelfer05.ResumeLayout(False)
        Me.grpBauhelfer05.PerformLayout()
        CType(Me.txtBauhelferAnzVP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBauhelferNamentlich.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoBauhelfer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBauhelfer04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBauhelfer04.ResumeLayout(False)
        Me.grpBauhelfer04.PerformLayout()
        CType(Me.cmbBauhelferDauer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBauhelfer2.ResumeLayout(False)
        CType(Me.GenGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox9.ResumeLayout(False)
        Me.GenGroupBox9.PerformLayout()
        CType(Me.curBauhelferBruttoeinmalbeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBauhelferNettoeinmalbeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perBauhelferSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perBauhelferRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBauhelferBeitragssumme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intBauhelferAnzahl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBauhelfer01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBauhelfer01.ResumeLayout(False)
        Me.grpBauhelfer01.PerformLayout()
        CType(Me.grpBauhelfer02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBauhelfer02.ResumeLayout(False)
        Me.grpBauhelfer02.PerformLayout()
        CType(Me.curBauhelferJahresbrutto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pg02Interessent.ResumeLayout(False)
        Me.pg02Interessent.PerformLayout()
        Me.pg03Versicherungsumfang.ResumeLayout(False)
        Me.pg04Vorversicherung.ResumeLayout(False)
        Me.pg04Vorversicherung.PerformLayout()
        Me.pg05Vertrieb.ResumeLayout(False)
        Me.pg05Vertrieb.PerformLayout()
        CType(Me.grpDruck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDruck.ResumeLayout(False)
        Me.grpDruck.PerformLayout()
        CType(Me.optDruckprozess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

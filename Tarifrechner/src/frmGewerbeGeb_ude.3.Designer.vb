Partial Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGewerbeGebäude))
        Me.lblModell2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblModell2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblModell2.Location = New System.Drawing.Point(17, 33)
        Me.lblModell2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell2.Name = "lblModell2"
        Me.lblModell2.Size = New System.Drawing.Size(502, 28)
        Me.lblModell2.TabIndex = 1
        Me.lblModell2.Text = "Tarifieren Sie einen Versicherungsort/Grundstück mit bis zu drei sich im Bau " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "befindlichen Gebäuden. Für diesen Gebäudevertrag gilt eine Anschlussdeckung."
        '
        'grpModell1
        '
        Me.grpModell1.AktivesPanel = False
        Me.grpModell1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpModell1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpModell1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell1.Appearance.Options.UseBackColor = True
        Me.grpModell1.Appearance.Options.UseBorderColor = True
        Me.grpModell1.Appearance.Options.UseFont = True
        Me.grpModell1.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpModell1.AppearanceCaption.Options.UseFont = True
        Me.grpModell1.AppearanceCaption.Options.UseForeColor = True
        Me.grpModell1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpModell1.Controls.Add(Me.lblModell1gewählt)
        Me.grpModell1.Controls.Add(Me.cmdModell1)
        Me.grpModell1.Controls.Add(Me.lblModell1)
        Me.grpModell1.Label = "Fertiggestellte Gebäude" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpModell1.Location = New System.Drawing.Point(7, 5)
        Me.grpModell1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpModell1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpModell1.Margin = New System.Windows.Forms.Padding(5)
        Me.grpModell1.Name = "grpModell1"
        Me.grpModell1.Padding = New System.Windows.Forms.Padding(5)
        Me.grpModell1.Size = New System.Drawing.Size(977, 100)
        Me.grpModell1.TabIndex = 0
        '
        'lblModell1gewählt
        '
        Me.lblModell1gewählt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell1gewählt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell1gewählt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell1gewählt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblModell1gewählt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblModell1gewählt.Location = New System.Drawing.Point(869, 69)
        Me.lblModell1gewählt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell1gewählt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell1gewählt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell1gewählt.Name = "lblModell1gewählt"
        Me.lblModell1gewählt.Size = New System.Drawing.Size(96, 16)
        Me.lblModell1gewählt.TabIndex = 3
        Me.lblModell1gewählt.Text = "ausgewählt"
        Me.lblModell1gewählt.Visible = False
        '
        'cmdModell1
        '
        Me.cmdModell1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdModell1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.cmdModell1.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModell1.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdModell1.Appearance.Options.UseBackColor = True
        Me.cmdModell1.Appearance.Options.UseFont = True
        Me.cmdModell1.Appearance.Options.UseForeColor = True
        Me.cmdModell1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdModell1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdModell1.Location = New System.Drawing.Point(869, 63)
        Me.cmdModell1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdModell1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdModell1.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdModell1.Name = "cmdModell1"
        Me.cmdModell1.Size = New System.Drawing.Size(96, 25)
        Me.cmdModell1.TabIndex = 2
        Me.cmdModell1.Text = "Auswählen"
        '
        'lblModell1
        '
        Me.lblModell1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblModell1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblModell1.Location = New System.Drawing.Point(17, 33)
        Me.lblModell1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell1.Name = "lblModell1"
        Me.lblModell1.Size = New System.Drawing.Size(596, 42)
        Me.lblModell1.TabIndex = 1
        Me.lblModell1.Text = "Tarifieren Sie bis zu vier Versicherungsorte/Grundstücke und jeweils bis zu drei G" & _
            "ebäude auf " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dem Grundstück. Die Gebäude sind alle fertig gestellt und keines der Geb" & _
            "äude befindet sich im " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rohbau."
        '
        'pg02Interessent
        '
        Me.pg02Interessent.AutoScroll = True
        Me.pg02Interessent.Controls.Add(Me.objInteressent)
        Me.pg02Interessent.Name = "pg02Interessent"
        Me.pg02Interessent.Size = New System.Drawing.Size(989, 619)
        Me.pg02Interessent.Text = "Interessent"
        '
        'objInteressent
        '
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
        '
        'pg03Versicherungsumfang
        '
        Me.pg03Versicherungsumfang.AutoScroll = True
        Me.pg03Versicherungsumfang.Controls.Add(Me.objAllgemeineFragen)
        Me.pg03Versicherungsumfang.FireScrollEventOnMouseWheel = True
        Me.pg03Versicherungsumfang.Name = "pg03Versicherungsumfang"
        Me.pg03Versicherungsumfang.Size = New System.Drawing.Size(989, 619)
        Me.pg03Versicherungsumfang.Text = "Versicherungsumfang/Betrieb"
        '
        'objAllgemeineFragen
        '
        Me.objAllgemeineFragen.AngabenElem = False
        Me.objAllgemeineFragen.AngabenFE = False
        Me.objAllgemeineFragen.AngabenLW = False
        Me.objAllgemeineFragen.AngabenST = False
        Me.objAllgemeineFragen.AutoSize = True
        Me.objAllgemeineFragen.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objAllgemeineFragen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objAllgemeineFragen.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objAllgemeineFragen.GebäudeAlterÜber50Jahre = False
        Me.objAllgemeineFragen.IsLoading = False
        Me.objAllgemeineFragen.Location = New System.Drawing.Point(5, 5)
        Me.objAllgemeineFragen.Modell = 0
        Me.objAllgemeineFragen.Name = "objAllgemeineFragen"
        Me.objAllgemeineFragen.Size = New System.Drawing.Size(949, 752)
        Me.objAllgemeineFragen.TabIndex = 0
        '
        'pg04Vorversicherung
        '
        Me.pg04Vorversicherung.AutoScroll = True
        Me.pg04Vorversicherung.Controls.Add(Me.objVorversicherungenVorschaeden)
        Me.pg04Vorversicherung.FireScrollEventOnMouseWheel = True
        Me.pg04Vorversicherung.Name = "pg04Vorversicherung"
        Me.pg04Vorversicherung.Size = New System.Drawing.Size(989, 619)
        Me.pg04Vorversicherung.Text = "Vorversicherung/Vorschäden"
        '
        'objVorversicherungenVorschaeden
        '
        Me.objVorversicherungenVorschaeden.AutoSize = True
        Me.objVorversicherungenVorschaeden.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objVorversicherungenVorschaeden.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objVorversicherungenVorschaeden.Location = New System.Drawing.Point(5, 5)
        Me.objVorversicherungenVorschaeden.Name = "objVorversicherungenVorschaeden"
        Me.objVorversicherungenVorschaeden.Size = New System.Drawing.Size(949, 426)
        Me.objVorversicherungenVorschaeden.TabIndex = 0
        '
        'pg05Vertrieb
        '
        Me.pg05Vertrieb.AutoScroll = True
        Me.pg05Vertrieb.Controls.Add(Me.objAnlagenauswahl)
        Me.pg05Vertrieb.Controls.Add(Me.grpDruck)
        Me.pg05Vertrieb.Controls.Add(Me.objVertrieb)
        Me.pg05Vertrieb.FireScrollEventOnMouseWheel = True
        Me.pg05Vertrieb.Name = "pg05Vertrieb"
        Me.pg05Vertrieb.Size = New System.Drawing.Size(989, 619)
        Me.pg05Vertrieb.Text = "Druckauswahl"
        '
        'objAnlagenauswahl
        '
        Me.objAnlagenauswahl.Antrag = False
        Me.objAnlagenauswahl.AnzDocs = 0
        Me.objAnlagenauswahl.AutoSize = True
        Me.objAnlagenauswahl.BackColor = System.Drawing.Color.Transparent
        Me.objAnlagenauswahl.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objAnlagenauswahl.GebäudeAlter60 = False
        Me.objAnlagenauswahl.Gewässerschaden = False
        Me.objAnlagenauswahl.HatErwProdHaft = False
        Me.objAnlagenauswahl.HatFE = False
        Me.objAnlagenauswahl.HatGebäude = False
        Me.objAnlagenauswahl.HatGebELEM = False
        Me.objAnlagenauswahl.HatGlas = False
        Me.objAnlagenauswahl.HatGNWF = False
        Me.objAnlagenauswahl.HatLW = False
        Me.objAnlagenauswahl.HatMietverlust = False
        Me.objAnlagenauswahl.HatMVELEM = False
        Me.objAnlagenauswahl.HatST = False
        Me.objAnlagenauswahl.HatZiffer43bis45 = False
        Me.objAnlagenauswahl.HatZiffer46 = False
        Me.objAnlagenauswahl.HatZustandsbericht = False
        Me.objAnlagenauswahl.Location = New System.Drawing.Point(3, 153)
        Me.objAnlagenauswahl.Name = "objAnlagenauswahl"
        Me.objAnlagenauswahl.PrivateZusatzrisiken = False
        Me.objAnlagenauswahl.RisikoGewerblich = False
        Me.objAnlagenauswahl.RisikoPrivat = False
        Me.objAnlagenauswahl.Size = New System.Drawing.Size(952, 88)
        Me.objAnlagenauswahl.TabIndex = 5
        Me.objAnlagenauswahl.Tarif = "I-1"
        Me.objAnlagenauswahl.Vorschlag = False
        Me.objAnlagenauswahl.WNR = Nothing
        Me.objAnlagenauswahl.Ziffer = ""
        '
        'grpDruck
        '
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
        '
        'optDruckprozess
        '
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
        'objVertrieb
        '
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
        '
        'objBarManager
        '
        Me.objBarManager.AllowCustomization = False
        Me.objBarManager.AllowMoveBarOnToolbar = False
        Me.objBarManager.AllowQuickCustomization = False
        Me.objBarManager.AllowShowToolbarsPopup = False
        Me.objBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.objBarManager.Controller = Me.BarAndDockingController1
        Me.objBarManager.DockControls.Add(Me.barDockControlTop)
        Me.objBarManager.DockControls.Add(Me.barDockControlBottom)
        Me.objBarManager.DockControls.Add(Me.barDockControlLeft)
        Me.objBarManager.DockControls.Add(Me.barDockControlRight)
        Me.objBarManager.Form = Me
        Me.objBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.menuLoad, Me.menuSave, Me.menuPrint, Me.menuReset, Me.mnuTarif, Me.cmdEditAnschreiben, Me.cmdEditAnschreiben2})
        Me.objBarManager.MaxItemId = 7
        '
        'Bar1
        '
        Me.Bar1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Bar1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Bar1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Bar1.Appearance.Options.UseBackColor = True
        Me.Bar1.Appearance.Options.UseFont = True
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menuSave), New DevExpress.XtraBars.LinkPersistInfo(Me.menuLoad), New DevExpress.XtraBars.LinkPersistInfo(Me.menuPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEditAnschreiben2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.menuReset, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTarif, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'menuSave
        '
        Me.menuSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.menuSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.menuSave.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.menuSave.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.menuSave.Appearance.Options.UseBackColor = True
        Me.menuSave.Appearance.Options.UseBorderColor = True
        Me.menuSave.Appearance.Options.UseFont = True
        Me.menuSave.Appearance.Options.UseForeColor = True
        Me.menuSave.Caption = "Speichern"
        Me.menuSave.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.menuSave.Id = 1
        Me.menuSave.LargeGlyph = CType(resources.GetObject("menuSave.LargeGlyph"), System.Drawing.Image)
        Me.menuSave.Name = "menuSave"
        '
        'menuLoad
        '
        Me.menuLoad.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.menuLoad.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.menuLoad.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.menuLoad.Appearance.Options.UseBackColor = True
        Me.menuLoad.Appearance.Options.UseFont = True
        Me.menuLoad.Appearance.Options.UseForeColor = True
        Me.menuLoad.Caption = "Laden"
        Me.menuLoad.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.menuLoad.Id = 0
        Me.menuLoad.LargeGlyph = CType(resources.GetObject("menuLoad.LargeGlyph"), System.Drawing.Image)
        Me.menuLoad.Name = "menuLoad"
        '
        'menuPrint
        '
        Me.menuPrint.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.menuPrint.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.menuPrint.Appearance.Options.UseFont = True
        Me.menuPrint.Appearance.Options.UseForeColor = True
        Me.menuPrint.Caption = "Drucken"
        Me.menuPrint.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.menuPrint.Id = 2
        Me.menuPrint.LargeGlyph = CType(resources.GetObject("menuPrint.LargeGlyph"), System.Drawing.Image)
        Me.menuPrint.Name = "menuPrint"
        '
        'cmdEditAnschreiben2
        '
        Me.cmdEditAnschreiben2.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.cmdEditAnschreiben2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdEditAnschreiben2.Appearance.Options.UseFont = True
        Me.cmdEditAnschreiben2.Appearance.Options.UseForeColor = True
        Me.cmdEditAnschreiben2.Caption = "Anschreiben"
        Me.cmdEditAnschreiben2.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.cmdEditAnschreiben2.Id = 6
        Me.cmdEditAnschreiben2.LargeGlyph = CType(resources.GetObject("cmdEditAnschreiben2.LargeGlyph"), System.Drawing.Image)
        Me.cmdEditAnschreiben2.Name = "cmdEditAnschreiben2"
        '
        'menuReset
        '
        Me.menuReset.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.menuReset.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.menuReset.Appearance.Options.UseFont = True
        Me.menuReset.Appearance.Options.UseForeColor = True
        Me.menuReset.Caption = "Zurücksetzen"
        Me.menuReset.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.menuReset.Id = 3
        Me.menuReset.LargeGlyph = CType(resources.GetObject("menuReset.LargeGlyph"), System.Drawing.Image)
        Me.menuReset.Name = "menuReset"
        '
        'mnuTarif
        '
        Me.mnuTarif.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.mnuTarif.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.mnuTarif.Appearance.Options.UseFont = True
        Me.mnuTarif.Appearance.Options.UseForeColor = True
        Me.mnuTarif.Caption = "Tarif"
        Me.mnuTarif.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.mnuTarif.Enabled = False
        Me.mnuTarif.Id = 4
        Me.mnuTarif.LargeGlyph = CType(resources.GetObject("mnuTarif.LargeGlyph"), System.Drawing.Image)
        Me.mnuTarif.Name = "mnuTarif"
        Me.mnuTarif.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.BackColor = System.Drawing.SystemColors.GrayText
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.BackColor2 = System.Drawing.SystemColors.GrayText
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.ForeColor = System.Drawing.Color.Black
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Options.UseBackColor = True
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Options.UseForeColor = True
        Me.BarAndDockingController1.AppearancesBar.Bar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BarAndDockingController1.AppearancesBar.Bar.BackColor2 = System.Drawing.SystemColors.ControlLight
        Me.BarAndDockingController1.AppearancesBar.Bar.Options.UseBackColor = True
        Me.BarAndDockingController1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Appearance.BackColor = System.Drawing.Color.White
        Me.barDockControlTop.Appearance.Options.UseBackColor = True
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1006, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 699)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1006, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 673)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1006, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 673)
        '
        'cmdEditAnschreiben
        '
        Me.cmdEditAnschreiben.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdEditAnschreiben.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdEditAnschreiben.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdEditAnschreiben.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdEditAnschreiben.Appearance.Options.UseBackColor = True
        Me.cmdEditAnschreiben.Appearance.Options.UseBorderColor = True
        Me.cmdEditAnschreiben.Appearance.Options.UseFont = True
        Me.cmdEditAnschreiben.Appearance.Options.UseForeColor = True
        Me.cmdEditAnschreiben.Caption = "Anschreiben"
        Me.cmdEditAnschreiben.Id = 5
        Me.cmdEditAnschreiben.LargeGlyph = CType(resources.GetObject("cmdEditAnschreiben.LargeGlyph"), System.Drawing.Image)
        Me.cmdEditAnschreiben.Name = "cmdEditAnschreiben"
        '
        'objToolTipController
        '
        Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.Appearance.Options.UseBackColor = True
        Me.objToolTipController.Appearance.Options.UseFont = True
        Me.objToolTipController.Appearance.Options.UseTextOptions = True
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.AppearanceTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        '
        'frmGewerbeGebäude
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1006, 699)
        Me.Controls.Add(Me.tabControlHaft)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmGewerbeGebäude"
        Me.Text = "Gewerbe Gebündelte Gebäudeversicherung"
        CType(Me.tabControlHaft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControlHaft.ResumeLayout(False)
        Me.pg01Kalkulation.ResumeLayout(False)
        CType(Me.grp00UberblickRisiken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp00UberblickRisiken.ResumeLayout(False)
        Me.grp00UberblickRisiken.PerformLayout()
        CType(Me.grpJahresbruttobeitraege, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpJahresbruttobeitraege.ResumeLayout(False)
        Me.grpJahresbruttobeitraege.PerformLayout()
        CType(Me.curBruttoGL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttoMV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttoSum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttoLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttoFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttoST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objTabKalkulation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabKalkulation.ResumeLayout(False)
        Me.page01Risiken.ResumeLayout(False)
        Me.page01Risiken.PerformLayout()
        CType(Me.info01Risiken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.page02Gebauede.ResumeLayout(False)
        Me.page03Pauschaldeklaration.ResumeLayout(False)
        Me.page04Mietverlust.ResumeLayout(False)
        Me.page05Glas.ResumeLayout(False)
        Me.page05bTerror.ResumeLayout(False)
        CType(Me.grp03Terror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03Terror.ResumeLayout(False)
        Me.grp03Terror.PerformLayout()
        CType(Me.infoTerror, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTerror.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTerror.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.page06Rechenweg.ResumeLayout(False)
        Me.pg00Modell.ResumeLayout(False)
        CType(Me.grpModell3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpModell3.ResumeLayout(False)
        Me.grpModell3.PerformLayout()
        CType(Me.grpModell2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpModell2.ResumeLayout(False)
        Me.grpModell2.PerformLayout()
        CType(Me.grpModell1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpModell1.ResumeLayout(False)
        Me.grpModell1.PerformLayout()
        Me.pg02Interessent.ResumeLayout(False)
        Me.pg02Interessent.PerformLayout()
        Me.pg03Versicherungsumfang.ResumeLayout(False)
        Me.pg03Versicherungsumfang.PerformLayout()
        Me.pg04Vorversicherung.ResumeLayout(False)
        Me.pg04Vorversicherung.PerformLayout()
        Me.pg05Vertrieb.ResumeLayout(False)
        Me.pg05Vertrieb.PerformLayout()
        CType(Me.grpDruck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDruck.ResumeLayout(False)
        Me.grpDruck.PerformLayout()
        CType(Me.optDruckprozess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class panelGUVBetriebe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGUVBetriebe))
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grpGruppenBetriebe02 = New Tarifrechner.genGroupBox()
        Me.GenLabel4 = New Tarifrechner.genLabel()
        Me.txtJahrGründung = New Tarifrechner.genTextEdit()
        Me.lblGUB02_01 = New Tarifrechner.genLabel()
        Me.cmbGUB02_01 = New Tarifrechner.genComboBox()
        Me.optGUB02_02 = New Tarifrechner.genOptionBox()
        Me.optGUB02_03 = New Tarifrechner.genOptionBox()
        Me.lblGUB02_02 = New Tarifrechner.genLabel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.lblGUB02_03 = New Tarifrechner.genLabel()
        Me.grpGruppenBetriebe04 = New Tarifrechner.genGroupBox()
        Me.msgHinweis2 = New Tarifrechner.genLabel()
        Me.lblHinweis2 = New Tarifrechner.genLabel()
        Me.objDetailGruppeBetriebe = New Tarifrechner.ucDetailBetrieb()
        Me.cmdAddDetailGruppeBetriebe = New Tarifrechner.genCommandPrioA()
        Me.grpGruppenBetriebe03 = New Tarifrechner.genGroupBox()
        Me.GenLabel6 = New Tarifrechner.genLabel()
        Me.GenLabel1 = New Tarifrechner.genLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblGUB03_01 = New Tarifrechner.genLabel()
        Me.optGUB03_01 = New Tarifrechner.genOptionBox()
        Me.optGUB03_02 = New Tarifrechner.genOptionBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblGUB03_02 = New Tarifrechner.genLabel()
        Me.hinweisPflicht1 = New Tarifrechner.genLabel()
        Me.hinweisPflicht2 = New Tarifrechner.genLabel()
        Me.hinweisPflicht3 = New Tarifrechner.genLabel()
        Me.grpGruppenBetriebe02bUmsatz = New Tarifrechner.genGroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR()
        Me.GenLabel10 = New Tarifrechner.genLabel()
        Me.txtGeschäftsjahr = New Tarifrechner.genTextEdit()
        Me.sufGUBUnfalltod = New Tarifrechner.genLabelEUR()
        Me.curUmsatzsumme = New Tarifrechner.genNumericEdit()
        Me.GenLabel5 = New Tarifrechner.genLabel()
        Me.optMidCorp = New Tarifrechner.genOptionBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GenLabel7 = New Tarifrechner.genLabel()
        CType(Me.grpGruppenBetriebe02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGruppenBetriebe02.SuspendLayout()
        CType(Me.txtJahrGründung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGUB02_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB02_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB02_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGruppenBetriebe04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGruppenBetriebe04.SuspendLayout()
        CType(Me.grpGruppenBetriebe03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGruppenBetriebe03.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB03_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB03_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGruppenBetriebe02bUmsatz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGruppenBetriebe02bUmsatz.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGeschäftsjahr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curUmsatzsumme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optMidCorp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objToolTipController
        '
        Me.objToolTipController.AllowHtmlText = True
        Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.objToolTipController.Rounded = True
        Me.objToolTipController.ShowBeak = True
        '
        'grpGruppenBetriebe02
        '
        Me.grpGruppenBetriebe02.AktivesPanel = True
        Me.grpGruppenBetriebe02.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpGruppenBetriebe02.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpGruppenBetriebe02.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGruppenBetriebe02.Appearance.Options.UseBackColor = True
        Me.grpGruppenBetriebe02.Appearance.Options.UseBorderColor = True
        Me.grpGruppenBetriebe02.Appearance.Options.UseFont = True
        Me.grpGruppenBetriebe02.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGruppenBetriebe02.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpGruppenBetriebe02.AppearanceCaption.Options.UseFont = True
        Me.grpGruppenBetriebe02.AppearanceCaption.Options.UseForeColor = True
        Me.grpGruppenBetriebe02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGruppenBetriebe02.Controls.Add(Me.GenLabel4)
        Me.grpGruppenBetriebe02.Controls.Add(Me.txtJahrGründung)
        Me.grpGruppenBetriebe02.Controls.Add(Me.lblGUB02_01)
        Me.grpGruppenBetriebe02.Controls.Add(Me.cmbGUB02_01)
        Me.grpGruppenBetriebe02.Controls.Add(Me.optGUB02_02)
        Me.grpGruppenBetriebe02.Controls.Add(Me.optGUB02_03)
        Me.grpGruppenBetriebe02.Controls.Add(Me.lblGUB02_02)
        Me.grpGruppenBetriebe02.Controls.Add(Me.PictureBox8)
        Me.grpGruppenBetriebe02.Controls.Add(Me.lblGUB02_03)
        Me.grpGruppenBetriebe02.FireScrollEventOnMouseWheel = True
        Me.grpGruppenBetriebe02.Label = "Angaben zum Betrieb"
        Me.grpGruppenBetriebe02.Location = New System.Drawing.Point(0, 0)
        Me.grpGruppenBetriebe02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGruppenBetriebe02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGruppenBetriebe02.Margin = New System.Windows.Forms.Padding(5)
        Me.grpGruppenBetriebe02.Name = "grpGruppenBetriebe02"
        Me.grpGruppenBetriebe02.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGruppenBetriebe02.Size = New System.Drawing.Size(944, 182)
        Me.grpGruppenBetriebe02.TabIndex = 1
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel4.Location = New System.Drawing.Point(17, 73)
        Me.GenLabel4.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(402, 14)
        Me.GenLabel4.TabIndex = 2
        Me.GenLabel4.Text = "Jahr der Firmengründung"
        '
        'txtJahrGründung
        '
        Me.txtJahrGründung.EditValue = ""
        Me.txtJahrGründung.Fehlermeldung = Nothing
        Me.txtJahrGründung.HideValueByDisabling = True
        Me.txtJahrGründung.IsError = False
        Me.txtJahrGründung.IsPflichtfeld = False
        Me.txtJahrGründung.IsReadOnly = False
        Me.txtJahrGründung.KillValueByDisabling = False
        Me.txtJahrGründung.Location = New System.Drawing.Point(494, 69)
        Me.txtJahrGründung.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtJahrGründung.Name = "txtJahrGründung"
        Me.txtJahrGründung.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtJahrGründung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtJahrGründung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtJahrGründung.Properties.Appearance.Options.UseFont = True
        Me.txtJahrGründung.Properties.Appearance.Options.UseForeColor = True
        Me.txtJahrGründung.Properties.Appearance.Options.UseTextOptions = True
        Me.txtJahrGründung.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtJahrGründung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtJahrGründung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtJahrGründung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtJahrGründung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtJahrGründung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtJahrGründung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtJahrGründung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtJahrGründung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtJahrGründung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtJahrGründung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtJahrGründung.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtJahrGründung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtJahrGründung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtJahrGründung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtJahrGründung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtJahrGründung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtJahrGründung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtJahrGründung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtJahrGründung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtJahrGründung.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtJahrGründung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtJahrGründung.Properties.AutoHeight = False
        Me.txtJahrGründung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtJahrGründung.Properties.DisplayFormat.FormatString = "c2"
        Me.txtJahrGründung.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtJahrGründung.Properties.EditFormat.FormatString = "c2"
        Me.txtJahrGründung.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtJahrGründung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtJahrGründung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtJahrGründung.Properties.MaxLength = 4
        Me.txtJahrGründung.Properties.ValidateOnEnterKey = True
        Me.txtJahrGründung.Size = New System.Drawing.Size(50, 25)
        Me.txtJahrGründung.TabIndex = 3
        Me.txtJahrGründung.Tag = "Save"
        '
        'lblGUB02_01
        '
        Me.lblGUB02_01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB02_01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB02_01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB02_01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUB02_01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUB02_01.Location = New System.Drawing.Point(17, 41)
        Me.lblGUB02_01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB02_01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB02_01.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUB02_01.Name = "lblGUB02_01"
        Me.lblGUB02_01.Size = New System.Drawing.Size(51, 14)
        Me.lblGUB02_01.TabIndex = 0
        Me.lblGUB02_01.Text = "Branche"
        '
        'cmbGUB02_01
        '
        Me.cmbGUB02_01.EditValue = "Bitte wählen Sie..."
        Me.cmbGUB02_01.Fehlermeldung = Nothing
        Me.cmbGUB02_01.IsError = False
        Me.cmbGUB02_01.IsPflichtfeld = False
        Me.cmbGUB02_01.IsReadOnly = False
        Me.cmbGUB02_01.Location = New System.Drawing.Point(494, 36)
        Me.cmbGUB02_01.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbGUB02_01.Name = "cmbGUB02_01"
        Me.cmbGUB02_01.OnlyListentries = True
        Me.cmbGUB02_01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUB02_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbGUB02_01.Properties.Appearance.Options.UseFont = True
        Me.cmbGUB02_01.Properties.Appearance.Options.UseForeColor = True
        Me.cmbGUB02_01.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbGUB02_01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUB02_01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbGUB02_01.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbGUB02_01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbGUB02_01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbGUB02_01.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbGUB02_01.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGUB02_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGUB02_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbGUB02_01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUB02_01.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbGUB02_01.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbGUB02_01.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbGUB02_01.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbGUB02_01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUB02_01.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbGUB02_01.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbGUB02_01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbGUB02_01.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbGUB02_01.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbGUB02_01.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGUB02_01.Properties.AutoHeight = False
        Me.cmbGUB02_01.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbGUB02_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGUB02_01.Properties.Items.AddRange(New Object() {"Abgeordnete, Verwaltungsfachleute", "Agraringenieurswesen", "Back-, Konditor-, Süßwarenherstellung", "Banken, Versicherungen, Bausparkassen", "Bauhandwerk", "Baustoffherstellung", "Beamte auf Lebenszeit", "Beamte auf Probe", "Beamte auf Widerruf", "Bergbau", "Blechkonstruktions- und Installationswesen", "Bürowesen", "Chemie, Physik, Mathematik", "chemische Industrie", "Dienst- und Wachunternehmen", "Druckgewerbe", "Elektrogerätemontage und Metallhilfsberufe", "Elektronik, Elektroinstallation", "Fahr-, Flugzeugbau und -wartung", "Feinwerktechnik", "Fleischverarbeitungsgewerbe", "Forstwirtschaft u. Jagdwesen", "Gartenbau", "Geistes- und Naturwissenschaften", "Gesundheitswesen", "Getränke-, Genussmittelherstellung", "Gießerei- und Halbzeugbetriebe", "Glasherstellung und -bearbeitung", "Groß- und Einzelhandel", "Haus- und Ernährungswirtschaftswesen", "Heilpraktiker, Pflegedienst, Labor", "Hochbau", "Holz- und Kunststoffverarbeitung", "Holzbearbeitung, Holz- und Flechtwarenherstellung", "Hotel- und Gaststättengewerbe", "Ingenieurwesen versch. Branchen", "Keramikindustrie", "Künstlerische Berufe", "Kunststoffverarbeitung", "Lager- und Transportbetriebswesen", "Landverkehrswesen", "Landwirtschaft und Weinbau", "Lederherstellung, Leder- und Fellverarbeitung", "Maler- und Lackierereibetriebe", "Maschinenbau und -wartung", "Maschinenbedienung versch. Branchen", "Maschineneinrichtung", "Metall- und Anlagenbau", "Metallerzeugung", "Metalloberflächenveredelung", "Metallverbindung", "Mineral-, Erdöl-, Erdgasgewinnung", "Nachrichtenverkehrswesen (einfacher Dienst)", "Nahrungsmittelherstellung", "Papierherstellung und -verarbeitung", "Publizistik, Übersetzungen, Bibliothekswesen", "Raumausstattung, Polstereien", "Rechnungswesen, Datenverarbeitung", "Rechts- und Vollstreckungswesen", "Reinigungs- und Entsorgungsbetriebe", "Schul- und Ausbildungswesen", "Seelsorge", "Sicherheitswahrer, Sicherheitskontrolleure", "Sozialpflege", "Spanende Metallverformung", "Spanlose Metallverformung", "Speisenzubereitung", "Spinnereibetriebe", "Steinbearbeitung", "Technikerwesen versch. Branchen", "Technisches Zeichnen", "Textilherstellung", "Textilverarbeitung", "Textilveredlung", "Tiefbau", "Tierwirtschaft und Fischereiwesen", "Unternehmensleitung, -beratung und -prüfer", "Verkaufspersonal", "Verlagswesen, Warenvertrieb, Akquisition", "Warenprüfung und Versandwesen", "Wasserverkehrswesen", "Werkzeug- und Formenbau", "Sonstige"})
        Me.cmbGUB02_01.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbGUB02_01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbGUB02_01.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbGUB02_01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbGUB02_01.ShowErrorMsg = True
        Me.cmbGUB02_01.Size = New System.Drawing.Size(415, 25)
        Me.cmbGUB02_01.TabIndex = 1
        Me.cmbGUB02_01.Tag = "Save"
        '
        'optGUB02_02
        '
        Me.optGUB02_02.Location = New System.Drawing.Point(494, 101)
        Me.optGUB02_02.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optGUB02_02.Name = "optGUB02_02"
        Me.optGUB02_02.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB02_02.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB02_02.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB02_02.Properties.Appearance.Options.UseFont = True
        Me.optGUB02_02.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB02_02.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB02_02.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB02_02.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB02_02.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB02_02.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB02_02.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUB02_02.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB02_02.Size = New System.Drawing.Size(120, 25)
        Me.optGUB02_02.TabIndex = 5
        '
        'optGUB02_03
        '
        Me.optGUB02_03.Location = New System.Drawing.Point(494, 145)
        Me.optGUB02_03.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB02_03.Name = "optGUB02_03"
        Me.optGUB02_03.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB02_03.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB02_03.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB02_03.Properties.Appearance.Options.UseFont = True
        Me.optGUB02_03.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB02_03.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB02_03.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB02_03.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB02_03.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB02_03.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB02_03.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUB02_03.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB02_03.Size = New System.Drawing.Size(120, 25)
        Me.optGUB02_03.TabIndex = 7
        '
        'lblGUB02_02
        '
        Me.lblGUB02_02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblGUB02_02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB02_02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB02_02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUB02_02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUB02_02.Location = New System.Drawing.Point(17, 105)
        Me.lblGUB02_02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB02_02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB02_02.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblGUB02_02.Name = "lblGUB02_02"
        Me.lblGUB02_02.Size = New System.Drawing.Size(449, 28)
        Me.lblGUB02_02.TabIndex = 4
        Me.lblGUB02_02.Text = "Handelt es sich um einen Großbetrieb mit hauptberuflichen angestellten Mitarbeite" & _
            "rn?"
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox8.TabIndex = 19
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'lblGUB02_03
        '
        Me.lblGUB02_03.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblGUB02_03.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB02_03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB02_03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUB02_03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUB02_03.Location = New System.Drawing.Point(17, 149)
        Me.lblGUB02_03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB02_03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB02_03.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblGUB02_03.Name = "lblGUB02_03"
        Me.lblGUB02_03.Size = New System.Drawing.Size(449, 28)
        Me.lblGUB02_03.TabIndex = 6
        Me.lblGUB02_03.Text = "Hat das Unternehmen seinen Sitz in Deutschland?"
        '
        'grpGruppenBetriebe04
        '
        Me.grpGruppenBetriebe04.AktivesPanel = True
        Me.grpGruppenBetriebe04.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpGruppenBetriebe04.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpGruppenBetriebe04.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGruppenBetriebe04.Appearance.Options.UseBackColor = True
        Me.grpGruppenBetriebe04.Appearance.Options.UseBorderColor = True
        Me.grpGruppenBetriebe04.Appearance.Options.UseFont = True
        Me.grpGruppenBetriebe04.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGruppenBetriebe04.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpGruppenBetriebe04.AppearanceCaption.Options.UseFont = True
        Me.grpGruppenBetriebe04.AppearanceCaption.Options.UseForeColor = True
        Me.grpGruppenBetriebe04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGruppenBetriebe04.Controls.Add(Me.msgHinweis2)
        Me.grpGruppenBetriebe04.Controls.Add(Me.lblHinweis2)
        Me.grpGruppenBetriebe04.Controls.Add(Me.objDetailGruppeBetriebe)
        Me.grpGruppenBetriebe04.Controls.Add(Me.cmdAddDetailGruppeBetriebe)
        Me.grpGruppenBetriebe04.FireScrollEventOnMouseWheel = True
        Me.grpGruppenBetriebe04.Label = "Gruppenbildung"
        Me.grpGruppenBetriebe04.Location = New System.Drawing.Point(0, 501)
        Me.grpGruppenBetriebe04.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGruppenBetriebe04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGruppenBetriebe04.Margin = New System.Windows.Forms.Padding(5)
        Me.grpGruppenBetriebe04.Name = "grpGruppenBetriebe04"
        Me.grpGruppenBetriebe04.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGruppenBetriebe04.Size = New System.Drawing.Size(944, 150)
        Me.grpGruppenBetriebe04.TabIndex = 4
        '
        'msgHinweis2
        '
        Me.msgHinweis2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.msgHinweis2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.msgHinweis2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgHinweis2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.msgHinweis2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.msgHinweis2.Location = New System.Drawing.Point(358, 114)
        Me.msgHinweis2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.msgHinweis2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.msgHinweis2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.msgHinweis2.Name = "msgHinweis2"
        Me.msgHinweis2.Size = New System.Drawing.Size(577, 28)
        Me.msgHinweis2.TabIndex = 474
        Me.msgHinweis2.Text = "Legen Sie bitte je eine separate laufende Nummer für diejenigen Personen an, bei " & _
            "denen erhebliche Krankheiten, Gebrechen oder Beeinträchtigungen aus Unfällen bek" & _
            "annt sind." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblHinweis2
        '
        Me.lblHinweis2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblHinweis2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblHinweis2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHinweis2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblHinweis2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHinweis2.Location = New System.Drawing.Point(358, 100)
        Me.lblHinweis2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHinweis2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHinweis2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblHinweis2.Name = "lblHinweis2"
        Me.lblHinweis2.Size = New System.Drawing.Size(53, 14)
        Me.lblHinweis2.TabIndex = 473
        Me.lblHinweis2.Text = "Hinweis"
        '
        'objDetailGruppeBetriebe
        '
        Me.objDetailGruppeBetriebe.AllowDelete = True
        Me.objDetailGruppeBetriebe.AllowEdit = False
        Me.objDetailGruppeBetriebe.BackColor = System.Drawing.Color.Transparent
        Me.objDetailGruppeBetriebe.Berufsunfall = False
        Me.objDetailGruppeBetriebe.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objDetailGruppeBetriebe.Freizeitschutz = False
        Me.objDetailGruppeBetriebe.Gliedertaxe = False
        Me.objDetailGruppeBetriebe.LfdNummer = 0
        Me.objDetailGruppeBetriebe.Location = New System.Drawing.Point(10, 26)
        Me.objDetailGruppeBetriebe.Name = "objDetailGruppeBetriebe"
        Me.objDetailGruppeBetriebe.Risikoklasse = Nothing
        Me.objDetailGruppeBetriebe.ShowCaptionLine = True
        Me.objDetailGruppeBetriebe.ShowDataRow = True
        Me.objDetailGruppeBetriebe.Size = New System.Drawing.Size(927, 45)
        Me.objDetailGruppeBetriebe.TabIndex = 468
        Me.objDetailGruppeBetriebe.Tagegeld = False
        Me.objDetailGruppeBetriebe.ValidationRequiered = True
        '
        'cmdAddDetailGruppeBetriebe
        '
        Me.cmdAddDetailGruppeBetriebe.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddDetailGruppeBetriebe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdAddDetailGruppeBetriebe.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddDetailGruppeBetriebe.Appearance.Options.UseBackColor = True
        Me.cmdAddDetailGruppeBetriebe.Appearance.Options.UseFont = True
        Me.cmdAddDetailGruppeBetriebe.Appearance.Options.UseForeColor = True
        Me.cmdAddDetailGruppeBetriebe.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddDetailGruppeBetriebe.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAddDetailGruppeBetriebe.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdAddDetailGruppeBetriebe.Location = New System.Drawing.Point(10, 79)
        Me.cmdAddDetailGruppeBetriebe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddDetailGruppeBetriebe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddDetailGruppeBetriebe.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdAddDetailGruppeBetriebe.Name = "cmdAddDetailGruppeBetriebe"
        Me.cmdAddDetailGruppeBetriebe.Size = New System.Drawing.Size(179, 20)
        Me.cmdAddDetailGruppeBetriebe.TabIndex = 13
        Me.cmdAddDetailGruppeBetriebe.Text = "Risikogruppe hinzufügen"
        '
        'grpGruppenBetriebe03
        '
        Me.grpGruppenBetriebe03.AktivesPanel = True
        Me.grpGruppenBetriebe03.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpGruppenBetriebe03.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpGruppenBetriebe03.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGruppenBetriebe03.Appearance.Options.UseBackColor = True
        Me.grpGruppenBetriebe03.Appearance.Options.UseBorderColor = True
        Me.grpGruppenBetriebe03.Appearance.Options.UseFont = True
        Me.grpGruppenBetriebe03.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGruppenBetriebe03.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpGruppenBetriebe03.AppearanceCaption.Options.UseFont = True
        Me.grpGruppenBetriebe03.AppearanceCaption.Options.UseForeColor = True
        Me.grpGruppenBetriebe03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGruppenBetriebe03.Controls.Add(Me.GenLabel6)
        Me.grpGruppenBetriebe03.Controls.Add(Me.GenLabel1)
        Me.grpGruppenBetriebe03.Controls.Add(Me.PictureBox2)
        Me.grpGruppenBetriebe03.Controls.Add(Me.lblGUB03_01)
        Me.grpGruppenBetriebe03.Controls.Add(Me.optGUB03_01)
        Me.grpGruppenBetriebe03.Controls.Add(Me.optGUB03_02)
        Me.grpGruppenBetriebe03.Controls.Add(Me.PictureBox1)
        Me.grpGruppenBetriebe03.Controls.Add(Me.lblGUB03_02)
        Me.grpGruppenBetriebe03.FireScrollEventOnMouseWheel = True
        Me.grpGruppenBetriebe03.Label = "Anspruch auf die Versicherungsleistung"
        Me.grpGruppenBetriebe03.Location = New System.Drawing.Point(0, 342)
        Me.grpGruppenBetriebe03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGruppenBetriebe03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGruppenBetriebe03.Margin = New System.Windows.Forms.Padding(5)
        Me.grpGruppenBetriebe03.Name = "grpGruppenBetriebe03"
        Me.grpGruppenBetriebe03.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGruppenBetriebe03.Size = New System.Drawing.Size(944, 149)
        Me.grpGruppenBetriebe03.TabIndex = 3
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel6.Location = New System.Drawing.Point(370, 105)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(9, 14)
        Me.GenLabel6.TabIndex = 23
        Me.GenLabel6.Text = "*"
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(295, 41)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(9, 14)
        Me.GenLabel1.TabIndex = 22
        Me.GenLabel1.Text = "*"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(477, 106)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        '
        'lblGUB03_01
        '
        Me.lblGUB03_01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB03_01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB03_01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB03_01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUB03_01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUB03_01.Location = New System.Drawing.Point(17, 41)
        Me.lblGUB03_01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB03_01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB03_01.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUB03_01.Name = "lblGUB03_01"
        Me.lblGUB03_01.Size = New System.Drawing.Size(273, 14)
        Me.lblGUB03_01.TabIndex = 20
        Me.lblGUB03_01.Text = "Anspruch auf die Versicherungsleistung hat"
        '
        'optGUB03_01
        '
        Me.optGUB03_01.Location = New System.Drawing.Point(494, 30)
        Me.optGUB03_01.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB03_01.Name = "optGUB03_01"
        Me.optGUB03_01.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB03_01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_01.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB03_01.Properties.Appearance.Options.UseFont = True
        Me.optGUB03_01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB03_01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_01.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB03_01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB03_01.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUB03_01.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "der Versicherungsnehmer (Versicherung auf eigene Rechnung)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "der einzelne Versicherte (Versicherung für fremde Rechnung)")})
        Me.optGUB03_01.Size = New System.Drawing.Size(429, 69)
        Me.optGUB03_01.TabIndex = 1
        '
        'optGUB03_02
        '
        Me.optGUB03_02.Location = New System.Drawing.Point(494, 101)
        Me.optGUB03_02.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB03_02.Name = "optGUB03_02"
        Me.optGUB03_02.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB03_02.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_02.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB03_02.Properties.Appearance.Options.UseFont = True
        Me.optGUB03_02.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_02.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB03_02.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_02.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB03_02.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_02.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB03_02.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUB03_02.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB03_02.Size = New System.Drawing.Size(120, 25)
        Me.optGUB03_02.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'lblGUB03_02
        '
        Me.lblGUB03_02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblGUB03_02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB03_02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB03_02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUB03_02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUB03_02.Location = New System.Drawing.Point(17, 105)
        Me.lblGUB03_02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB03_02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB03_02.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblGUB03_02.Name = "lblGUB03_02"
        Me.lblGUB03_02.Size = New System.Drawing.Size(348, 28)
        Me.lblGUB03_02.TabIndex = 2
        Me.lblGUB03_02.Text = "Soll der versicherte Arbeitnehmer einen Direktanspruch im Versicherungsfall haben" & _
            "?"
        '
        'hinweisPflicht1
        '
        Me.hinweisPflicht1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.hinweisPflicht1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisPflicht1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisPflicht1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.hinweisPflicht1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.hinweisPflicht1.Location = New System.Drawing.Point(10, 659)
        Me.hinweisPflicht1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisPflicht1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisPflicht1.Margin = New System.Windows.Forms.Padding(10, 8, 5, 8)
        Me.hinweisPflicht1.Name = "hinweisPflicht1"
        Me.hinweisPflicht1.Size = New System.Drawing.Size(181, 14)
        Me.hinweisPflicht1.TabIndex = 475
        Me.hinweisPflicht1.Text = "Füllen Sie bitte die mit einem"
        '
        'hinweisPflicht2
        '
        Me.hinweisPflicht2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisPflicht2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.hinweisPflicht2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisPflicht2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.hinweisPflicht2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisPflicht2.Location = New System.Drawing.Point(196, 659)
        Me.hinweisPflicht2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisPflicht2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisPflicht2.Margin = New System.Windows.Forms.Padding(0)
        Me.hinweisPflicht2.Name = "hinweisPflicht2"
        Me.hinweisPflicht2.Size = New System.Drawing.Size(9, 14)
        Me.hinweisPflicht2.TabIndex = 476
        Me.hinweisPflicht2.Text = "*"
        '
        'hinweisPflicht3
        '
        Me.hinweisPflicht3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.hinweisPflicht3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisPflicht3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisPflicht3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.hinweisPflicht3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.hinweisPflicht3.Location = New System.Drawing.Point(210, 659)
        Me.hinweisPflicht3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisPflicht3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisPflicht3.Margin = New System.Windows.Forms.Padding(5, 8, 10, 8)
        Me.hinweisPflicht3.Name = "hinweisPflicht3"
        Me.hinweisPflicht3.Size = New System.Drawing.Size(190, 14)
        Me.hinweisPflicht3.TabIndex = 477
        Me.hinweisPflicht3.Text = "gekennzeichneten Felder aus."
        '
        'grpGruppenBetriebe02bUmsatz
        '
        Me.grpGruppenBetriebe02bUmsatz.AktivesPanel = True
        Me.grpGruppenBetriebe02bUmsatz.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpGruppenBetriebe02bUmsatz.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpGruppenBetriebe02bUmsatz.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGruppenBetriebe02bUmsatz.Appearance.Options.UseBackColor = True
        Me.grpGruppenBetriebe02bUmsatz.Appearance.Options.UseBorderColor = True
        Me.grpGruppenBetriebe02bUmsatz.Appearance.Options.UseFont = True
        Me.grpGruppenBetriebe02bUmsatz.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGruppenBetriebe02bUmsatz.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpGruppenBetriebe02bUmsatz.AppearanceCaption.Options.UseFont = True
        Me.grpGruppenBetriebe02bUmsatz.AppearanceCaption.Options.UseForeColor = True
        Me.grpGruppenBetriebe02bUmsatz.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.PictureBox7)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.GenLabelEUR1)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.GenLabel10)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.txtGeschäftsjahr)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.sufGUBUnfalltod)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.curUmsatzsumme)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.GenLabel5)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.optMidCorp)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.PictureBox5)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.GenLabel7)
        Me.grpGruppenBetriebe02bUmsatz.FireScrollEventOnMouseWheel = True
        Me.grpGruppenBetriebe02bUmsatz.Label = "Umsatzsumme"
        Me.grpGruppenBetriebe02bUmsatz.Location = New System.Drawing.Point(0, 194)
        Me.grpGruppenBetriebe02bUmsatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGruppenBetriebe02bUmsatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGruppenBetriebe02bUmsatz.Margin = New System.Windows.Forms.Padding(5)
        Me.grpGruppenBetriebe02bUmsatz.Name = "grpGruppenBetriebe02bUmsatz"
        Me.grpGruppenBetriebe02bUmsatz.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGruppenBetriebe02bUmsatz.Size = New System.Drawing.Size(944, 100)
        Me.grpGruppenBetriebe02bUmsatz.TabIndex = 2
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(187, 106)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox7.TabIndex = 30
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR1.Location = New System.Drawing.Point(574, 105)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(52, 14)
        Me.GenLabelEUR1.TabIndex = 29
        Me.GenLabelEUR1.Text = "(TT.MM.)"
        Me.GenLabelEUR1.Visible = False
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel10.Location = New System.Drawing.Point(17, 105)
        Me.GenLabel10.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(165, 14)
        Me.GenLabel10.TabIndex = 27
        Me.GenLabel10.Text = "Ende des Geschäftsjahres"
        Me.GenLabel10.Visible = False
        '
        'txtGeschäftsjahr
        '
        Me.txtGeschäftsjahr.EditValue = ""
        Me.txtGeschäftsjahr.Enabled = False
        Me.txtGeschäftsjahr.Fehlermeldung = Nothing
        Me.txtGeschäftsjahr.HideValueByDisabling = True
        Me.txtGeschäftsjahr.IsError = False
        Me.txtGeschäftsjahr.IsPflichtfeld = False
        Me.txtGeschäftsjahr.IsReadOnly = False
        Me.txtGeschäftsjahr.KillValueByDisabling = False
        Me.txtGeschäftsjahr.Location = New System.Drawing.Point(494, 101)
        Me.txtGeschäftsjahr.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtGeschäftsjahr.Name = "txtGeschäftsjahr"
        Me.txtGeschäftsjahr.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtGeschäftsjahr.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtGeschäftsjahr.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtGeschäftsjahr.Properties.Appearance.Options.UseFont = True
        Me.txtGeschäftsjahr.Properties.Appearance.Options.UseForeColor = True
        Me.txtGeschäftsjahr.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGeschäftsjahr.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtGeschäftsjahr.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtGeschäftsjahr.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtGeschäftsjahr.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtGeschäftsjahr.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtGeschäftsjahr.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtGeschäftsjahr.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtGeschäftsjahr.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtGeschäftsjahr.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGeschäftsjahr.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtGeschäftsjahr.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtGeschäftsjahr.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtGeschäftsjahr.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtGeschäftsjahr.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtGeschäftsjahr.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtGeschäftsjahr.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtGeschäftsjahr.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtGeschäftsjahr.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtGeschäftsjahr.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtGeschäftsjahr.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtGeschäftsjahr.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtGeschäftsjahr.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGeschäftsjahr.Properties.AutoHeight = False
        Me.txtGeschäftsjahr.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtGeschäftsjahr.Properties.DisplayFormat.FormatString = "c2"
        Me.txtGeschäftsjahr.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtGeschäftsjahr.Properties.EditFormat.FormatString = "c2"
        Me.txtGeschäftsjahr.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtGeschäftsjahr.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtGeschäftsjahr.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtGeschäftsjahr.Properties.MaxLength = 6
        Me.txtGeschäftsjahr.Properties.ValidateOnEnterKey = True
        Me.txtGeschäftsjahr.Size = New System.Drawing.Size(70, 25)
        Me.txtGeschäftsjahr.TabIndex = 28
        Me.txtGeschäftsjahr.Tag = "Save"
        Me.txtGeschäftsjahr.Visible = False
        '
        'sufGUBUnfalltod
        '
        Me.sufGUBUnfalltod.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUBUnfalltod.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUBUnfalltod.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUBUnfalltod.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufGUBUnfalltod.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sufGUBUnfalltod.Location = New System.Drawing.Point(589, 41)
        Me.sufGUBUnfalltod.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUBUnfalltod.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUBUnfalltod.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUBUnfalltod.Name = "sufGUBUnfalltod"
        Me.sufGUBUnfalltod.Size = New System.Drawing.Size(8, 14)
        Me.sufGUBUnfalltod.TabIndex = 2
        Me.sufGUBUnfalltod.Text = "€"
        '
        'curUmsatzsumme
        '
        Me.curUmsatzsumme.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curUmsatzsumme.EditValue = ""
        Me.curUmsatzsumme.Fehlermeldung = Nothing
        Me.curUmsatzsumme.HideValueByDisabling = True
        Me.curUmsatzsumme.IsError = False
        Me.curUmsatzsumme.IsPflichtfeld = False
        Me.curUmsatzsumme.IsReadOnly = False
        Me.curUmsatzsumme.KillValueByDisabling = False
        Me.curUmsatzsumme.Location = New System.Drawing.Point(494, 36)
        Me.curUmsatzsumme.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curUmsatzsumme.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.curUmsatzsumme.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curUmsatzsumme.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curUmsatzsumme.MsgOutOfRange = ""
        Me.curUmsatzsumme.Name = "curUmsatzsumme"
        Me.curUmsatzsumme.NullByDisabled = True
        Me.curUmsatzsumme.NumericFormat = "n0"
        Me.curUmsatzsumme.Precision = 0
        Me.curUmsatzsumme.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curUmsatzsumme.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curUmsatzsumme.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curUmsatzsumme.Properties.Appearance.Options.UseFont = True
        Me.curUmsatzsumme.Properties.Appearance.Options.UseForeColor = True
        Me.curUmsatzsumme.Properties.Appearance.Options.UseTextOptions = True
        Me.curUmsatzsumme.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curUmsatzsumme.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curUmsatzsumme.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curUmsatzsumme.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curUmsatzsumme.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curUmsatzsumme.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curUmsatzsumme.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curUmsatzsumme.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curUmsatzsumme.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curUmsatzsumme.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curUmsatzsumme.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curUmsatzsumme.Properties.AppearanceFocused.Options.UseFont = True
        Me.curUmsatzsumme.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curUmsatzsumme.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curUmsatzsumme.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curUmsatzsumme.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curUmsatzsumme.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curUmsatzsumme.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curUmsatzsumme.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curUmsatzsumme.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curUmsatzsumme.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curUmsatzsumme.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curUmsatzsumme.Properties.AutoHeight = False
        Me.curUmsatzsumme.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curUmsatzsumme.Properties.DisplayFormat.FormatString = "c2"
        Me.curUmsatzsumme.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curUmsatzsumme.Properties.EditFormat.FormatString = "c2"
        Me.curUmsatzsumme.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curUmsatzsumme.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curUmsatzsumme.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curUmsatzsumme.Properties.ValidateOnEnterKey = True
        Me.curUmsatzsumme.Round1000 = False
        Me.curUmsatzsumme.ShowErrorMsg = True
        Me.curUmsatzsumme.ShowZeroValue = False
        Me.curUmsatzsumme.Size = New System.Drawing.Size(90, 25)
        Me.curUmsatzsumme.TabIndex = 1
        Me.curUmsatzsumme.Tag = "Save"
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel5.Location = New System.Drawing.Point(17, 41)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(178, 14)
        Me.GenLabel5.TabIndex = 0
        Me.GenLabel5.Text = "Jahresumsatz des Betriebes"
        '
        'optMidCorp
        '
        Me.optMidCorp.Location = New System.Drawing.Point(494, 69)
        Me.optMidCorp.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optMidCorp.Name = "optMidCorp"
        Me.optMidCorp.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optMidCorp.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optMidCorp.Properties.Appearance.Options.UseBackColor = True
        Me.optMidCorp.Properties.Appearance.Options.UseFont = True
        Me.optMidCorp.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optMidCorp.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optMidCorp.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optMidCorp.Properties.AppearanceFocused.Options.UseFont = True
        Me.optMidCorp.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optMidCorp.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optMidCorp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optMidCorp.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optMidCorp.Size = New System.Drawing.Size(120, 25)
        Me.optMidCorp.TabIndex = 4
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 19
        Me.PictureBox5.TabStop = False
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel7.Location = New System.Drawing.Point(17, 73)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(207, 14)
        Me.GenLabel7.TabIndex = 3
        Me.GenLabel7.Text = "Kunde ist bereits MidCorp-Kunde"
        '
        'panelGUVBetriebe
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.grpGruppenBetriebe02bUmsatz)
        Me.Controls.Add(Me.hinweisPflicht3)
        Me.Controls.Add(Me.hinweisPflicht2)
        Me.Controls.Add(Me.hinweisPflicht1)
        Me.Controls.Add(Me.grpGruppenBetriebe02)
        Me.Controls.Add(Me.grpGruppenBetriebe04)
        Me.Controls.Add(Me.grpGruppenBetriebe03)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelGUVBetriebe"
        Me.Size = New System.Drawing.Size(949, 681)
        CType(Me.grpGruppenBetriebe02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGruppenBetriebe02.ResumeLayout(False)
        Me.grpGruppenBetriebe02.PerformLayout()
        CType(Me.txtJahrGründung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGUB02_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB02_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB02_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGruppenBetriebe04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGruppenBetriebe04.ResumeLayout(False)
        Me.grpGruppenBetriebe04.PerformLayout()
        CType(Me.grpGruppenBetriebe03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGruppenBetriebe03.ResumeLayout(False)
        Me.grpGruppenBetriebe03.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB03_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB03_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGruppenBetriebe02bUmsatz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGruppenBetriebe02bUmsatz.ResumeLayout(False)
        Me.grpGruppenBetriebe02bUmsatz.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGeschäftsjahr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curUmsatzsumme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optMidCorp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class

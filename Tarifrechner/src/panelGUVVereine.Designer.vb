Partial Class panelGUVVereine
    Inherits System.Windows.Forms.UserControl

    'NOTE: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGUVVereine))
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.hinweisPflicht3 = New Tarifrechner.genLabel
        Me.grp04Mitglieder = New Tarifrechner.genGroupBox
        Me.objDetailVerein = New Tarifrechner.ucDetailVerein
        Me.msgHinweis2 = New Tarifrechner.genLabel
        Me.lblHinweis2 = New Tarifrechner.genLabel
        Me.cmdAdDetailAbteilung = New Tarifrechner.genCommandPrioA
        Me.grp06Mitarbeiter = New Tarifrechner.genGroupBox
        Me.msgHinweis = New Tarifrechner.genLabel
        Me.lblHinweis = New Tarifrechner.genLabel
        Me.objDetailBetrieb = New Tarifrechner.ucDetailBetrieb
        Me.cmdAddDetailGruppeBetriebe = New Tarifrechner.genCommandPrioA
        Me.hinweisPflicht2 = New Tarifrechner.genLabel
        Me.grp02Angaben = New Tarifrechner.genGroupBox
        Me.optAlleMitglieder = New Tarifrechner.genOptionBox
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.GenLabel4 = New Tarifrechner.genLabel
        Me.txtJahrGründung = New Tarifrechner.genTextEdit
        Me.txtSparte = New Tarifrechner.genTextEdit
        Me.cmbVerein = New Tarifrechner.genComboBox
        Me.lblGUBProgression = New Tarifrechner.genLabel
        Me.lblGUBInvaliditätGrundsumme = New Tarifrechner.genLabel
        Me.info03Invalidität = New System.Windows.Forms.PictureBox
        Me.optDeutschland = New Tarifrechner.genOptionBox
        Me.lblGUBGliedertaxe = New Tarifrechner.genLabel
        Me.grp05AnspruchMitarbeiter = New Tarifrechner.genGroupBox
        Me.GenLabel3 = New Tarifrechner.genLabel
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lblGUB03_01 = New Tarifrechner.genLabel
        Me.optGUB03_01 = New Tarifrechner.genOptionBox
        Me.optGUB03_02 = New Tarifrechner.genOptionBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblGUB03_02 = New Tarifrechner.genLabel
        Me.hinweisPflicht1 = New Tarifrechner.genLabel
        Me.grp03AnspruchMitglieder = New Tarifrechner.genGroupBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.GenLabel5 = New Tarifrechner.genLabel
        Me.GenLabel7 = New Tarifrechner.genLabel
        Me.optGUB03_02Mitglieder = New Tarifrechner.genOptionBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.GenLabel8 = New Tarifrechner.genLabel
        Me.grpGruppenBetriebe02bUmsatz = New Tarifrechner.genGroupBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.GenLabel10 = New Tarifrechner.genLabel
        Me.txtGeschäftsjahr = New Tarifrechner.genTextEdit
        Me.sufGUBUnfalltod = New Tarifrechner.genLabelEUR
        Me.curUmsatzsumme = New Tarifrechner.genNumericEdit
        Me.GenLabel6 = New Tarifrechner.genLabel
        Me.optMidCorp = New Tarifrechner.genOptionBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.GenLabel9 = New Tarifrechner.genLabel
        CType(Me.grp04Mitglieder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04Mitglieder.SuspendLayout()
        CType(Me.grp06Mitarbeiter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp06Mitarbeiter.SuspendLayout()
        CType(Me.grp02Angaben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02Angaben.SuspendLayout()
        CType(Me.optAlleMitglieder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJahrGründung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSparte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbVerein.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info03Invalidität, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optDeutschland.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp05AnspruchMitarbeiter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp05AnspruchMitarbeiter.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB03_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB03_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp03AnspruchMitglieder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03AnspruchMitglieder.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB03_02Mitglieder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGruppenBetriebe02bUmsatz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGruppenBetriebe02bUmsatz.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGeschäftsjahr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curUmsatzsumme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optMidCorp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'hinweisPflicht3
        '
        Me.hinweisPflicht3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.hinweisPflicht3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisPflicht3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisPflicht3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.hinweisPflicht3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.hinweisPflicht3.Location = New System.Drawing.Point(212, 962)
        Me.hinweisPflicht3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisPflicht3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisPflicht3.Margin = New System.Windows.Forms.Padding(5, 8, 10, 8)
        Me.hinweisPflicht3.Name = "hinweisPflicht3"
        Me.hinweisPflicht3.Size = New System.Drawing.Size(190, 14)
        Me.hinweisPflicht3.TabIndex = 480
        Me.hinweisPflicht3.Text = "gekennzeichneten Felder aus."
        '
        'grp04Mitglieder
        '
        Me.grp04Mitglieder.AktivesPanel = True
        Me.grp04Mitglieder.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp04Mitglieder.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp04Mitglieder.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04Mitglieder.Appearance.Options.UseBackColor = True
        Me.grp04Mitglieder.Appearance.Options.UseBorderColor = True
        Me.grp04Mitglieder.Appearance.Options.UseFont = True
        Me.grp04Mitglieder.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04Mitglieder.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp04Mitglieder.AppearanceCaption.Options.UseFont = True
        Me.grp04Mitglieder.AppearanceCaption.Options.UseForeColor = True
        Me.grp04Mitglieder.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04Mitglieder.Controls.Add(Me.objDetailVerein)
        Me.grp04Mitglieder.Controls.Add(Me.msgHinweis2)
        Me.grp04Mitglieder.Controls.Add(Me.lblHinweis2)
        Me.grp04Mitglieder.Controls.Add(Me.cmdAdDetailAbteilung)
        Me.grp04Mitglieder.FireScrollEventOnMouseWheel = True
        Me.grp04Mitglieder.Label = "Gruppenbildung Organe und Mitglieder"
        Me.grp04Mitglieder.Location = New System.Drawing.Point(2, 485)
        Me.grp04Mitglieder.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04Mitglieder.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04Mitglieder.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04Mitglieder.Name = "grp04Mitglieder"
        Me.grp04Mitglieder.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04Mitglieder.Size = New System.Drawing.Size(944, 150)
        Me.grp04Mitglieder.TabIndex = 4
        '
        'objDetailVerein
        '
        Me.objDetailVerein.AllowDelete = True
        Me.objDetailVerein.AllowEdit = True
        Me.objDetailVerein.BackColor = System.Drawing.Color.Transparent
        Me.objDetailVerein.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objDetailVerein.Hauptnummer = 1
        Me.objDetailVerein.LfdNummer = 0
        Me.objDetailVerein.Location = New System.Drawing.Point(10, 26)
        Me.objDetailVerein.Name = "objDetailVerein"
        Me.objDetailVerein.ShowCaptionLine = True
        Me.objDetailVerein.ShowDataRow = True
        Me.objDetailVerein.Size = New System.Drawing.Size(923, 45)
        Me.objDetailVerein.TabIndex = 0
        Me.objDetailVerein.ValidationRequiered = True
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
        Me.msgHinweis2.TabIndex = 3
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
        Me.lblHinweis2.TabIndex = 2
        Me.lblHinweis2.Text = "Hinweis"
        '
        'cmdAdDetailAbteilung
        '
        Me.cmdAdDetailAbteilung.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAdDetailAbteilung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdAdDetailAbteilung.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAdDetailAbteilung.Appearance.Options.UseBackColor = True
        Me.cmdAdDetailAbteilung.Appearance.Options.UseFont = True
        Me.cmdAdDetailAbteilung.Appearance.Options.UseForeColor = True
        Me.cmdAdDetailAbteilung.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAdDetailAbteilung.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAdDetailAbteilung.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAdDetailAbteilung.Location = New System.Drawing.Point(10, 79)
        Me.cmdAdDetailAbteilung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAdDetailAbteilung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAdDetailAbteilung.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdAdDetailAbteilung.Name = "cmdAdDetailAbteilung"
        Me.cmdAdDetailAbteilung.Size = New System.Drawing.Size(320, 20)
        Me.cmdAdDetailAbteilung.TabIndex = 1
        Me.cmdAdDetailAbteilung.Text = "Risikogruppe Organe und Mitglieder hinzufügen"
        '
        'grp06Mitarbeiter
        '
        Me.grp06Mitarbeiter.AktivesPanel = True
        Me.grp06Mitarbeiter.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp06Mitarbeiter.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp06Mitarbeiter.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp06Mitarbeiter.Appearance.Options.UseBackColor = True
        Me.grp06Mitarbeiter.Appearance.Options.UseBorderColor = True
        Me.grp06Mitarbeiter.Appearance.Options.UseFont = True
        Me.grp06Mitarbeiter.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp06Mitarbeiter.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp06Mitarbeiter.AppearanceCaption.Options.UseFont = True
        Me.grp06Mitarbeiter.AppearanceCaption.Options.UseForeColor = True
        Me.grp06Mitarbeiter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp06Mitarbeiter.Controls.Add(Me.msgHinweis)
        Me.grp06Mitarbeiter.Controls.Add(Me.lblHinweis)
        Me.grp06Mitarbeiter.Controls.Add(Me.objDetailBetrieb)
        Me.grp06Mitarbeiter.Controls.Add(Me.cmdAddDetailGruppeBetriebe)
        Me.grp06Mitarbeiter.FireScrollEventOnMouseWheel = True
        Me.grp06Mitarbeiter.Label = "Gruppenbildung Mitarbeiter"
        Me.grp06Mitarbeiter.Location = New System.Drawing.Point(2, 804)
        Me.grp06Mitarbeiter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp06Mitarbeiter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp06Mitarbeiter.Margin = New System.Windows.Forms.Padding(5)
        Me.grp06Mitarbeiter.Name = "grp06Mitarbeiter"
        Me.grp06Mitarbeiter.Padding = New System.Windows.Forms.Padding(5)
        Me.grp06Mitarbeiter.Size = New System.Drawing.Size(944, 150)
        Me.grp06Mitarbeiter.TabIndex = 6
        '
        'msgHinweis
        '
        Me.msgHinweis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.msgHinweis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.msgHinweis.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgHinweis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.msgHinweis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.msgHinweis.Location = New System.Drawing.Point(358, 114)
        Me.msgHinweis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.msgHinweis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.msgHinweis.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.msgHinweis.Name = "msgHinweis"
        Me.msgHinweis.Size = New System.Drawing.Size(577, 28)
        Me.msgHinweis.TabIndex = 3
        Me.msgHinweis.Text = "Legen Sie bitte je eine separate laufende Nummer für diejenigen Personen an, bei " & _
            "denen erhebliche Krankheiten, Gebrechen oder Beeinträchtigungen aus Unfällen bek" & _
            "annt sind." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblHinweis
        '
        Me.lblHinweis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblHinweis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblHinweis.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHinweis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblHinweis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHinweis.Location = New System.Drawing.Point(358, 100)
        Me.lblHinweis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHinweis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHinweis.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(53, 14)
        Me.lblHinweis.TabIndex = 2
        Me.lblHinweis.Text = "Hinweis"
        '
        'objDetailBetrieb
        '
        Me.objDetailBetrieb.AllowDelete = True
        Me.objDetailBetrieb.AllowEdit = False
        Me.objDetailBetrieb.BackColor = System.Drawing.Color.Transparent
        Me.objDetailBetrieb.Berufsunfall = False
        Me.objDetailBetrieb.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objDetailBetrieb.Freizeitschutz = False
        Me.objDetailBetrieb.Gliedertaxe = False
        Me.objDetailBetrieb.LfdNummer = 0
        Me.objDetailBetrieb.Location = New System.Drawing.Point(10, 26)
        Me.objDetailBetrieb.Name = "objDetailBetrieb"
        Me.objDetailBetrieb.Risikoklasse = Nothing
        Me.objDetailBetrieb.ShowCaptionLine = True
        Me.objDetailBetrieb.ShowDataRow = True
        Me.objDetailBetrieb.Size = New System.Drawing.Size(927, 45)
        Me.objDetailBetrieb.TabIndex = 0
        Me.objDetailBetrieb.Tagegeld = False
        Me.objDetailBetrieb.ValidationRequiered = True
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
        Me.cmdAddDetailGruppeBetriebe.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAddDetailGruppeBetriebe.Location = New System.Drawing.Point(10, 79)
        Me.cmdAddDetailGruppeBetriebe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddDetailGruppeBetriebe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddDetailGruppeBetriebe.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdAddDetailGruppeBetriebe.Name = "cmdAddDetailGruppeBetriebe"
        Me.cmdAddDetailGruppeBetriebe.Size = New System.Drawing.Size(249, 20)
        Me.cmdAddDetailGruppeBetriebe.TabIndex = 1
        Me.cmdAddDetailGruppeBetriebe.Text = "Risikogruppe Mitarbeiter hinzufügen"
        '
        'hinweisPflicht2
        '
        Me.hinweisPflicht2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisPflicht2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.hinweisPflicht2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisPflicht2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.hinweisPflicht2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisPflicht2.Location = New System.Drawing.Point(198, 962)
        Me.hinweisPflicht2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisPflicht2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisPflicht2.Margin = New System.Windows.Forms.Padding(0)
        Me.hinweisPflicht2.Name = "hinweisPflicht2"
        Me.hinweisPflicht2.Size = New System.Drawing.Size(9, 14)
        Me.hinweisPflicht2.TabIndex = 479
        Me.hinweisPflicht2.Text = "*"
        '
        'grp02Angaben
        '
        Me.grp02Angaben.AktivesPanel = False
        Me.grp02Angaben.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp02Angaben.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp02Angaben.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp02Angaben.Appearance.Options.UseBackColor = True
        Me.grp02Angaben.Appearance.Options.UseBorderColor = True
        Me.grp02Angaben.Appearance.Options.UseFont = True
        Me.grp02Angaben.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp02Angaben.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp02Angaben.AppearanceCaption.Options.UseFont = True
        Me.grp02Angaben.AppearanceCaption.Options.UseForeColor = True
        Me.grp02Angaben.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02Angaben.Controls.Add(Me.optAlleMitglieder)
        Me.grp02Angaben.Controls.Add(Me.GenLabel1)
        Me.grp02Angaben.Controls.Add(Me.GenLabel4)
        Me.grp02Angaben.Controls.Add(Me.txtJahrGründung)
        Me.grp02Angaben.Controls.Add(Me.txtSparte)
        Me.grp02Angaben.Controls.Add(Me.cmbVerein)
        Me.grp02Angaben.Controls.Add(Me.lblGUBProgression)
        Me.grp02Angaben.Controls.Add(Me.lblGUBInvaliditätGrundsumme)
        Me.grp02Angaben.Controls.Add(Me.info03Invalidität)
        Me.grp02Angaben.Controls.Add(Me.optDeutschland)
        Me.grp02Angaben.Controls.Add(Me.lblGUBGliedertaxe)
        Me.grp02Angaben.FireScrollEventOnMouseWheel = True
        Me.grp02Angaben.Label = "Angaben zum Verein/zur Vereinigung"
        Me.grp02Angaben.Location = New System.Drawing.Point(0, 0)
        Me.grp02Angaben.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02Angaben.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02Angaben.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02Angaben.Name = "grp02Angaben"
        Me.grp02Angaben.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02Angaben.Size = New System.Drawing.Size(944, 197)
        Me.grp02Angaben.TabIndex = 1
        Me.grp02Angaben.UseDisabledStatePainter = False
        '
        'optAlleMitglieder
        '
        Me.optAlleMitglieder.Location = New System.Drawing.Point(494, 164)
        Me.optAlleMitglieder.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optAlleMitglieder.Name = "optAlleMitglieder"
        Me.optAlleMitglieder.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optAlleMitglieder.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optAlleMitglieder.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optAlleMitglieder.Properties.Appearance.Options.UseBackColor = True
        Me.optAlleMitglieder.Properties.Appearance.Options.UseFont = True
        Me.optAlleMitglieder.Properties.Appearance.Options.UseForeColor = True
        Me.optAlleMitglieder.Properties.Appearance.Options.UseTextOptions = True
        Me.optAlleMitglieder.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optAlleMitglieder.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optAlleMitglieder.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optAlleMitglieder.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optAlleMitglieder.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optAlleMitglieder.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optAlleMitglieder.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optAlleMitglieder.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optAlleMitglieder.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optAlleMitglieder.Properties.AppearanceFocused.Options.UseFont = True
        Me.optAlleMitglieder.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optAlleMitglieder.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optAlleMitglieder.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optAlleMitglieder.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optAlleMitglieder.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optAlleMitglieder.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optAlleMitglieder.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optAlleMitglieder.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optAlleMitglieder.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optAlleMitglieder.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optAlleMitglieder.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optAlleMitglieder.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optAlleMitglieder.Size = New System.Drawing.Size(120, 25)
        Me.optAlleMitglieder.TabIndex = 9
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel1.Location = New System.Drawing.Point(12, 170)
        Me.GenLabel1.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(442, 14)
        Me.GenLabel1.TabIndex = 8
        Me.GenLabel1.Text = "Werden alle aktiven und passiven Mitglieder des Vereins versichert?"
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel4.Location = New System.Drawing.Point(12, 101)
        Me.GenLabel4.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(402, 14)
        Me.GenLabel4.TabIndex = 4
        Me.GenLabel4.Text = "Jahr der Vereinsgründung"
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
        Me.txtJahrGründung.Location = New System.Drawing.Point(494, 97)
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
        Me.txtJahrGründung.TabIndex = 5
        Me.txtJahrGründung.Tag = "Save"
        '
        'txtSparte
        '
        Me.txtSparte.EditValue = ""
        Me.txtSparte.Enabled = False
        Me.txtSparte.Fehlermeldung = Nothing
        Me.txtSparte.HideValueByDisabling = True
        Me.txtSparte.IsError = False
        Me.txtSparte.IsPflichtfeld = False
        Me.txtSparte.IsReadOnly = False
        Me.txtSparte.KillValueByDisabling = False
        Me.txtSparte.Location = New System.Drawing.Point(494, 65)
        Me.txtSparte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 3)
        Me.txtSparte.Name = "txtSparte"
        Me.txtSparte.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtSparte.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSparte.Properties.Appearance.Options.UseFont = True
        Me.txtSparte.Properties.Appearance.Options.UseForeColor = True
        Me.txtSparte.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtSparte.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSparte.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtSparte.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtSparte.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtSparte.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtSparte.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtSparte.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSparte.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtSparte.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtSparte.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSparte.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtSparte.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtSparte.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtSparte.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtSparte.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSparte.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSparte.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtSparte.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSparte.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSparte.Properties.AutoHeight = False
        Me.txtSparte.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtSparte.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtSparte.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSparte.Properties.MaxLength = 30
        Me.txtSparte.Size = New System.Drawing.Size(237, 25)
        Me.txtSparte.TabIndex = 3
        '
        'cmbVerein
        '
        Me.cmbVerein.Fehlermeldung = Nothing
        Me.cmbVerein.IsError = False
        Me.cmbVerein.IsPflichtfeld = False
        Me.cmbVerein.IsReadOnly = False
        Me.cmbVerein.Location = New System.Drawing.Point(494, 33)
        Me.cmbVerein.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.cmbVerein.Name = "cmbVerein"
        Me.cmbVerein.OnlyListentries = True
        Me.cmbVerein.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbVerein.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVerein.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbVerein.Properties.Appearance.Options.UseBackColor = True
        Me.cmbVerein.Properties.Appearance.Options.UseFont = True
        Me.cmbVerein.Properties.Appearance.Options.UseForeColor = True
        Me.cmbVerein.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbVerein.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVerein.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbVerein.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVerein.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbVerein.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbVerein.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbVerein.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbVerein.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbVerein.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVerein.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVerein.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbVerein.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVerein.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbVerein.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbVerein.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbVerein.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbVerein.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVerein.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbVerein.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVerein.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbVerein.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbVerein.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbVerein.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbVerein.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbVerein.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVerein.Properties.AutoHeight = False
        Me.cmbVerein.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbVerein.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbVerein.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbVerein.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbVerein.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbVerein.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbVerein.ShowErrorMsg = True
        Me.cmbVerein.Size = New System.Drawing.Size(237, 25)
        Me.cmbVerein.TabIndex = 1
        '
        'lblGUBProgression
        '
        Me.lblGUBProgression.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBProgression.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBProgression.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBProgression.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBProgression.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUBProgression.Location = New System.Drawing.Point(12, 70)
        Me.lblGUBProgression.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBProgression.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBProgression.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBProgression.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBProgression.Name = "lblGUBProgression"
        Me.lblGUBProgression.Size = New System.Drawing.Size(104, 14)
        Me.lblGUBProgression.TabIndex = 2
        Me.lblGUBProgression.Text = "Sonstiger Verein"
        '
        'lblGUBInvaliditätGrundsumme
        '
        Me.lblGUBInvaliditätGrundsumme.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBInvaliditätGrundsumme.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBInvaliditätGrundsumme.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBInvaliditätGrundsumme.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBInvaliditätGrundsumme.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUBInvaliditätGrundsumme.Location = New System.Drawing.Point(12, 38)
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBInvaliditätGrundsumme.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUBInvaliditätGrundsumme.Name = "lblGUBInvaliditätGrundsumme"
        Me.lblGUBInvaliditätGrundsumme.Size = New System.Drawing.Size(166, 14)
        Me.lblGUBInvaliditätGrundsumme.TabIndex = 0
        Me.lblGUBInvaliditätGrundsumme.Text = "Vereinszweck/Vereinigung"
        '
        'info03Invalidität
        '
        Me.info03Invalidität.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info03Invalidität.Image = CType(resources.GetObject("info03Invalidität.Image"), System.Drawing.Image)
        Me.info03Invalidität.Location = New System.Drawing.Point(923, 18)
        Me.info03Invalidität.Margin = New System.Windows.Forms.Padding(0)
        Me.info03Invalidität.Name = "info03Invalidität"
        Me.info03Invalidität.Size = New System.Drawing.Size(14, 14)
        Me.info03Invalidität.TabIndex = 466
        Me.info03Invalidität.TabStop = False
        Me.info03Invalidität.Visible = False
        '
        'optDeutschland
        '
        Me.optDeutschland.Location = New System.Drawing.Point(494, 130)
        Me.optDeutschland.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optDeutschland.Name = "optDeutschland"
        Me.optDeutschland.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optDeutschland.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optDeutschland.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optDeutschland.Properties.Appearance.Options.UseBackColor = True
        Me.optDeutschland.Properties.Appearance.Options.UseFont = True
        Me.optDeutschland.Properties.Appearance.Options.UseForeColor = True
        Me.optDeutschland.Properties.Appearance.Options.UseTextOptions = True
        Me.optDeutschland.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optDeutschland.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optDeutschland.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optDeutschland.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optDeutschland.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optDeutschland.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optDeutschland.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optDeutschland.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optDeutschland.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optDeutschland.Properties.AppearanceFocused.Options.UseFont = True
        Me.optDeutschland.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optDeutschland.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optDeutschland.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optDeutschland.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optDeutschland.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optDeutschland.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optDeutschland.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optDeutschland.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optDeutschland.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optDeutschland.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optDeutschland.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optDeutschland.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optDeutschland.Size = New System.Drawing.Size(120, 25)
        Me.optDeutschland.TabIndex = 7
        '
        'lblGUBGliedertaxe
        '
        Me.lblGUBGliedertaxe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBGliedertaxe.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBGliedertaxe.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBGliedertaxe.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBGliedertaxe.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUBGliedertaxe.Location = New System.Drawing.Point(12, 136)
        Me.lblGUBGliedertaxe.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBGliedertaxe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBGliedertaxe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBGliedertaxe.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBGliedertaxe.Name = "lblGUBGliedertaxe"
        Me.lblGUBGliedertaxe.Size = New System.Drawing.Size(275, 14)
        Me.lblGUBGliedertaxe.TabIndex = 6
        Me.lblGUBGliedertaxe.Text = "Hat der Verein seinen Sitz in Deutschland?"
        '
        'grp05AnspruchMitarbeiter
        '
        Me.grp05AnspruchMitarbeiter.AktivesPanel = True
        Me.grp05AnspruchMitarbeiter.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp05AnspruchMitarbeiter.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp05AnspruchMitarbeiter.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp05AnspruchMitarbeiter.Appearance.Options.UseBackColor = True
        Me.grp05AnspruchMitarbeiter.Appearance.Options.UseBorderColor = True
        Me.grp05AnspruchMitarbeiter.Appearance.Options.UseFont = True
        Me.grp05AnspruchMitarbeiter.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp05AnspruchMitarbeiter.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp05AnspruchMitarbeiter.AppearanceCaption.Options.UseFont = True
        Me.grp05AnspruchMitarbeiter.AppearanceCaption.Options.UseForeColor = True
        Me.grp05AnspruchMitarbeiter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05AnspruchMitarbeiter.Controls.Add(Me.GenLabel3)
        Me.grp05AnspruchMitarbeiter.Controls.Add(Me.GenLabel2)
        Me.grp05AnspruchMitarbeiter.Controls.Add(Me.PictureBox2)
        Me.grp05AnspruchMitarbeiter.Controls.Add(Me.lblGUB03_01)
        Me.grp05AnspruchMitarbeiter.Controls.Add(Me.optGUB03_01)
        Me.grp05AnspruchMitarbeiter.Controls.Add(Me.optGUB03_02)
        Me.grp05AnspruchMitarbeiter.Controls.Add(Me.PictureBox1)
        Me.grp05AnspruchMitarbeiter.Controls.Add(Me.lblGUB03_02)
        Me.grp05AnspruchMitarbeiter.FireScrollEventOnMouseWheel = True
        Me.grp05AnspruchMitarbeiter.Label = "Anspruch auf die Versicherungsleistung (für Mitarbeiter)"
        Me.grp05AnspruchMitarbeiter.Location = New System.Drawing.Point(2, 645)
        Me.grp05AnspruchMitarbeiter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05AnspruchMitarbeiter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05AnspruchMitarbeiter.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05AnspruchMitarbeiter.Name = "grp05AnspruchMitarbeiter"
        Me.grp05AnspruchMitarbeiter.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05AnspruchMitarbeiter.Size = New System.Drawing.Size(944, 149)
        Me.grp05AnspruchMitarbeiter.TabIndex = 5
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel3.Location = New System.Drawing.Point(370, 105)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(9, 14)
        Me.GenLabel3.TabIndex = 24
        Me.GenLabel3.Text = "*"
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel2.Location = New System.Drawing.Point(295, 41)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(9, 14)
        Me.GenLabel2.TabIndex = 23
        Me.GenLabel2.Text = "*"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(477, 106)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 22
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
        Me.lblGUB03_01.TabIndex = 0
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
        Me.optGUB03_02.Size = New System.Drawing.Size(100, 25)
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
        Me.PictureBox1.Visible = False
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
        Me.lblGUB03_02.Size = New System.Drawing.Size(359, 28)
        Me.lblGUB03_02.TabIndex = 2
        Me.lblGUB03_02.Text = "Soll der versicherte Arbeitnehmer einen Direktanspruch im Versicherungsfall haben?"
        '
        'hinweisPflicht1
        '
        Me.hinweisPflicht1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.hinweisPflicht1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisPflicht1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisPflicht1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.hinweisPflicht1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.hinweisPflicht1.Location = New System.Drawing.Point(12, 962)
        Me.hinweisPflicht1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisPflicht1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisPflicht1.Margin = New System.Windows.Forms.Padding(10, 8, 5, 8)
        Me.hinweisPflicht1.Name = "hinweisPflicht1"
        Me.hinweisPflicht1.Size = New System.Drawing.Size(181, 14)
        Me.hinweisPflicht1.TabIndex = 478
        Me.hinweisPflicht1.Text = "Füllen Sie bitte die mit einem"
        '
        'grp03AnspruchMitglieder
        '
        Me.grp03AnspruchMitglieder.AktivesPanel = True
        Me.grp03AnspruchMitglieder.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp03AnspruchMitglieder.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp03AnspruchMitglieder.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03AnspruchMitglieder.Appearance.Options.UseBackColor = True
        Me.grp03AnspruchMitglieder.Appearance.Options.UseBorderColor = True
        Me.grp03AnspruchMitglieder.Appearance.Options.UseFont = True
        Me.grp03AnspruchMitglieder.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03AnspruchMitglieder.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp03AnspruchMitglieder.AppearanceCaption.Options.UseFont = True
        Me.grp03AnspruchMitglieder.AppearanceCaption.Options.UseForeColor = True
        Me.grp03AnspruchMitglieder.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03AnspruchMitglieder.Controls.Add(Me.PictureBox4)
        Me.grp03AnspruchMitglieder.Controls.Add(Me.GenLabel5)
        Me.grp03AnspruchMitglieder.Controls.Add(Me.GenLabel7)
        Me.grp03AnspruchMitglieder.Controls.Add(Me.optGUB03_02Mitglieder)
        Me.grp03AnspruchMitglieder.Controls.Add(Me.PictureBox5)
        Me.grp03AnspruchMitglieder.Controls.Add(Me.GenLabel8)
        Me.grp03AnspruchMitglieder.FireScrollEventOnMouseWheel = True
        Me.grp03AnspruchMitglieder.Label = "Anspruch auf die Versicherungsleistung (für Organe und Mitglieder)"
        Me.grp03AnspruchMitglieder.Location = New System.Drawing.Point(2, 355)
        Me.grp03AnspruchMitglieder.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03AnspruchMitglieder.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03AnspruchMitglieder.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03AnspruchMitglieder.Name = "grp03AnspruchMitglieder"
        Me.grp03AnspruchMitglieder.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03AnspruchMitglieder.Size = New System.Drawing.Size(944, 120)
        Me.grp03AnspruchMitglieder.TabIndex = 3
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(477, 82)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox4.TabIndex = 25
        Me.PictureBox4.TabStop = False
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel5.Location = New System.Drawing.Point(336, 81)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(9, 14)
        Me.GenLabel5.TabIndex = 24
        Me.GenLabel5.Text = "*"
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel7.Location = New System.Drawing.Point(17, 41)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(355, 28)
        Me.GenLabel7.TabIndex = 20
        Me.GenLabel7.Text = "Anspruch auf die Versicherungsleistung hat der einzelne " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Versicherte (Ver" & _
            "sicherung auf fremde Rechnung)."
        '
        'optGUB03_02Mitglieder
        '
        Me.optGUB03_02Mitglieder.Location = New System.Drawing.Point(494, 77)
        Me.optGUB03_02Mitglieder.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB03_02Mitglieder.Name = "optGUB03_02Mitglieder"
        Me.optGUB03_02Mitglieder.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB03_02Mitglieder.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_02Mitglieder.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB03_02Mitglieder.Properties.Appearance.Options.UseFont = True
        Me.optGUB03_02Mitglieder.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_02Mitglieder.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB03_02Mitglieder.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_02Mitglieder.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB03_02Mitglieder.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB03_02Mitglieder.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB03_02Mitglieder.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUB03_02Mitglieder.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB03_02Mitglieder.Size = New System.Drawing.Size(100, 25)
        Me.optGUB03_02Mitglieder.TabIndex = 3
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
        Me.PictureBox5.Visible = False
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel8.Location = New System.Drawing.Point(17, 81)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(322, 28)
        Me.GenLabel8.TabIndex = 2
        Me.GenLabel8.Text = "Soll das versicherte Mitglied einen Direktanspruch im Versicherungsfall haben?"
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
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.GenLabel6)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.optMidCorp)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.PictureBox6)
        Me.grpGruppenBetriebe02bUmsatz.Controls.Add(Me.GenLabel9)
        Me.grpGruppenBetriebe02bUmsatz.FireScrollEventOnMouseWheel = True
        Me.grpGruppenBetriebe02bUmsatz.Label = "Umsatzsumme"
        Me.grpGruppenBetriebe02bUmsatz.Location = New System.Drawing.Point(2, 207)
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
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel6.Location = New System.Drawing.Point(17, 41)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(165, 14)
        Me.GenLabel6.TabIndex = 0
        Me.GenLabel6.Text = "Jahresumsatz des Vereins"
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
        '
        'GenLabel9
        '
        Me.GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel9.Location = New System.Drawing.Point(17, 73)
        Me.GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(207, 14)
        Me.GenLabel9.TabIndex = 3
        Me.GenLabel9.Text = "Kunde ist bereits MidCorp-Kunde"
        '
        'panelGUVVereine
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.grpGruppenBetriebe02bUmsatz)
        Me.Controls.Add(Me.grp03AnspruchMitglieder)
        Me.Controls.Add(Me.hinweisPflicht3)
        Me.Controls.Add(Me.grp04Mitglieder)
        Me.Controls.Add(Me.grp06Mitarbeiter)
        Me.Controls.Add(Me.hinweisPflicht2)
        Me.Controls.Add(Me.grp02Angaben)
        Me.Controls.Add(Me.grp05AnspruchMitarbeiter)
        Me.Controls.Add(Me.hinweisPflicht1)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelGUVVereine"
        Me.Size = New System.Drawing.Size(951, 984)
        CType(Me.grp04Mitglieder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04Mitglieder.ResumeLayout(False)
        Me.grp04Mitglieder.PerformLayout()
        CType(Me.grp06Mitarbeiter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp06Mitarbeiter.ResumeLayout(False)
        Me.grp06Mitarbeiter.PerformLayout()
        CType(Me.grp02Angaben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02Angaben.ResumeLayout(False)
        Me.grp02Angaben.PerformLayout()
        CType(Me.optAlleMitglieder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJahrGründung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSparte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbVerein.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info03Invalidität, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optDeutschland.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05AnspruchMitarbeiter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05AnspruchMitarbeiter.ResumeLayout(False)
        Me.grp05AnspruchMitarbeiter.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB03_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB03_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03AnspruchMitglieder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03AnspruchMitglieder.ResumeLayout(False)
        Me.grp03AnspruchMitglieder.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB03_02Mitglieder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGruppenBetriebe02bUmsatz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGruppenBetriebe02bUmsatz.ResumeLayout(False)
        Me.grpGruppenBetriebe02bUmsatz.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGeschäftsjahr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curUmsatzsumme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optMidCorp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

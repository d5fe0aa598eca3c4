Imports System.ComponentModel
Imports DevExpress.XtraEditors

Partial Class panelFragebogenGaststaetten
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpFB_Sonstiges = New genGroupBox
        Me.optFB_Tabakbehaelter = New genOptionBox
        Me.lblFB_Tabakbehaelter = New genLabel
        Me.grpFB_Besitzverhaeltnisse = New genGroupBox
        Me.GenLabel2 = New genLabel
        Me.GenLabel1 = New genLabel
        Me.txtFB_VorbetriebeZeitraum = New genTextEdit
        Me.optFB_Besitz_Einrichtung = New genOptionBox
        Me.lblFB_VorbetriebeZeitraum = New genLabel
        Me.optFB_Vorbetriebe = New genOptionBox
        Me.lblFB_Vorbetriebe = New genLabel
        Me.txtFB_UnterpaechterAnschrift = New genTextEdit
        Me.lblFB_UnterpaechterAnschrift = New genLabel
        Me.txtFB_UnterpaechterName = New genTextEdit
        Me.lblFB_UnterpaechterName = New genLabel
        Me.optFB_Unterverpachtet = New genOptionBox
        Me.lblFB_Unterverpachtet = New genLabel
        Me.lblFB_Besitz_Einrichtung = New genLabel
        Me.txtFB_Besitz_EinrichtungSeit = New DevExpress.XtraEditors.DateEdit
        Me.lblFB_Besitz_EinrichtungSeit = New genLabel
        Me.txtFB_Besitz_RaeumeSeit = New DevExpress.XtraEditors.DateEdit
        Me.optFB_Besitz_Raeume = New genOptionBox
        Me.lblFB_Besitz_RaeumeSeit = New genLabel
        Me.lblFB_Besitz_Raeume = New genLabel
        Me.grpFB_Veranstaltungen = New genGroupBox
        Me.txtFB_VeranstaltungenArt = New genComboBox
        Me.optFB_Animierdamen = New genOptionBox
        Me.lblFB_Animierdamen = New genLabel
        Me.txtFB_VeranstaltungenAnzahl = New genTextEdit
        Me.lblFB_VeranstaltungenArt = New genLabel
        Me.optFB_Veranstaltungen = New genOptionBox
        Me.lblFB_VeranstaltungenAnzahl = New genLabel
        Me.lblFB_Veranstaltungen = New genLabel
        Me.grpFB_Oeffnungszeiten = New genGroupBox
        Me.txtFB_Saisonpause = New genTextEdit
        Me.optFB_Saisonbetrieb = New genOptionBox
        Me.lblFB_Saisonpause = New genLabel
        Me.lblFB_Saisonbetrieb = New genLabel
        Me.unitFB_Oeffnung_ft_von = New genLabel
        Me.unitFB_Oeffnung_ft_bis = New genLabel
        Me.lblFB_Oeffnung_ft_Konzession = New genLabel
        Me.unitFB_Oeffnung_ft_Konzession = New genLabel
        Me.lblFB_Oeffnung_ft_bis = New genLabel
        Me.txtFB_Oeffnung_ft_Konzession = New genTextEdit
        Me.txtFB_Oeffnung_ft_bis = New genTextEdit
        Me.lblFB_Oeffnung_ft_von = New genLabel
        Me.txtFB_Oeffnung_ft_von = New genTextEdit
        Me.lblSonntags = New genLabel
        Me.unitFB_Oeffnung_st_von = New genLabel
        Me.unitFB_Oeffnung_st_bis = New genLabel
        Me.lblFB_Oeffnung_st_Konzession = New genLabel
        Me.unitFB_Oeffnung_st_Konzession = New genLabel
        Me.lblFB_Oeffnung_st_bis = New genLabel
        Me.txtFB_Oeffnung_st_Konzession = New genTextEdit
        Me.txtFB_Oeffnung_st_bis = New genTextEdit
        Me.lblFB_Oeffnung_st_von = New genLabel
        Me.txtFB_Oeffnung_st_von = New genTextEdit
        Me.lblSamstags = New genLabel
        Me.unitFB_Oeffnung_wt_von = New genLabel
        Me.lblFB_Oeffnung_wt_Konzession = New genLabel
        Me.unitFB_Oeffnung_wt_Konzession = New genLabel
        Me.unitFB_Oeffnung_wt_bis = New genLabel
        Me.lblFB_Oeffnung_wt_bis = New genLabel
        Me.txtFB_Oeffnung_wt_Konzession = New genTextEdit
        Me.txtFB_Oeffnung_wt_bis = New genTextEdit
        Me.txtFB_Oeffnung_wt_von = New genTextEdit
        Me.lblFB_Oeffnung_wt_von = New genLabel
        Me.lblWochentags = New genLabel
        Me.grpFB_Konzession = New genGroupBox
        Me.sufVertragsbeginn = New genLabel
        Me.txtFB_Betriebsgruendung = New DevExpress.XtraEditors.DateEdit
        Me.txtFB_InhaberKonzession = New genTextEdit
        Me.txtFB_NameKonzession = New genTextEdit
        Me.txtFB_NameHandelsregister = New genTextEdit
        Me.lblFB_Betriebsgruendung = New genLabel
        Me.lblFB_NameHandelsregister = New genLabel
        Me.lblFB_InhaberKonzession = New genLabel
        Me.lblFB_NameKonzession = New genLabel
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.grpFB_Sonstiges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFB_Sonstiges.SuspendLayout()
        CType(Me.optFB_Tabakbehaelter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFB_Besitzverhaeltnisse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFB_Besitzverhaeltnisse.SuspendLayout()
        CType(Me.txtFB_VorbetriebeZeitraum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Besitz_Einrichtung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Vorbetriebe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_UnterpaechterAnschrift.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_UnterpaechterName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Unterverpachtet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Besitz_EinrichtungSeit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Besitz_EinrichtungSeit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Besitz_RaeumeSeit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Besitz_RaeumeSeit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Besitz_Raeume.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFB_Veranstaltungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFB_Veranstaltungen.SuspendLayout()
        CType(Me.txtFB_VeranstaltungenArt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Animierdamen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_VeranstaltungenAnzahl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Veranstaltungen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFB_Oeffnungszeiten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFB_Oeffnungszeiten.SuspendLayout()
        CType(Me.txtFB_Saisonpause.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Saisonbetrieb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Oeffnung_ft_Konzession.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Oeffnung_ft_bis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Oeffnung_ft_von.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Oeffnung_st_Konzession.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Oeffnung_st_bis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Oeffnung_st_von.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Oeffnung_wt_Konzession.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Oeffnung_wt_bis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Oeffnung_wt_von.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFB_Konzession, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFB_Konzession.SuspendLayout()
        CType(Me.txtFB_Betriebsgruendung.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_Betriebsgruendung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_InhaberKonzession.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_NameKonzession.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_NameHandelsregister.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpFB_Sonstiges
        '
        Me.grpFB_Sonstiges.AktivesPanel = False
        Me.grpFB_Sonstiges.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpFB_Sonstiges.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpFB_Sonstiges.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpFB_Sonstiges.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFB_Sonstiges.Appearance.Options.UseBackColor = True
        Me.grpFB_Sonstiges.Appearance.Options.UseBorderColor = True
        Me.grpFB_Sonstiges.Appearance.Options.UseFont = True
        Me.grpFB_Sonstiges.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFB_Sonstiges.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpFB_Sonstiges.AppearanceCaption.Options.UseFont = True
        Me.grpFB_Sonstiges.AppearanceCaption.Options.UseForeColor = True
        Me.grpFB_Sonstiges.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpFB_Sonstiges.Controls.Add(Me.optFB_Tabakbehaelter)
        Me.grpFB_Sonstiges.Controls.Add(Me.lblFB_Tabakbehaelter)
        Me.grpFB_Sonstiges.Label = "Sonstiges"
        Me.grpFB_Sonstiges.Location = New System.Drawing.Point(0, 898)
        Me.grpFB_Sonstiges.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpFB_Sonstiges.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpFB_Sonstiges.Margin = New System.Windows.Forms.Padding(5)
        Me.grpFB_Sonstiges.Name = "grpFB_Sonstiges"
        Me.grpFB_Sonstiges.Padding = New System.Windows.Forms.Padding(5)
        Me.grpFB_Sonstiges.Size = New System.Drawing.Size(943, 82)
        Me.grpFB_Sonstiges.TabIndex = 9
        Me.grpFB_Sonstiges.UseDisabledStatePainter = False
        '
        'optFB_Tabakbehaelter
        '
        Me.optFB_Tabakbehaelter.Location = New System.Drawing.Point(468, 27)
        Me.optFB_Tabakbehaelter.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optFB_Tabakbehaelter.Name = "optFB_Tabakbehaelter"
        Me.optFB_Tabakbehaelter.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Tabakbehaelter.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Tabakbehaelter.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Tabakbehaelter.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Tabakbehaelter.Properties.Appearance.Options.UseFont = True
        Me.optFB_Tabakbehaelter.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Tabakbehaelter.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Tabakbehaelter.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Tabakbehaelter.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Tabakbehaelter.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Tabakbehaelter.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Tabakbehaelter.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Tabakbehaelter.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Tabakbehaelter.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Tabakbehaelter.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Tabakbehaelter.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Tabakbehaelter.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Tabakbehaelter.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Tabakbehaelter.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Tabakbehaelter.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Tabakbehaelter.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Tabakbehaelter.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Tabakbehaelter.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Tabakbehaelter.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Tabakbehaelter.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Tabakbehaelter.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Tabakbehaelter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Tabakbehaelter.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Tabakbehaelter.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Tabakbehaelter.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Tabakbehaelter.TabIndex = 1
        '
        'lblFB_Tabakbehaelter
        '
        Me.lblFB_Tabakbehaelter.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Tabakbehaelter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Tabakbehaelter.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Tabakbehaelter.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Tabakbehaelter.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Tabakbehaelter.Location = New System.Drawing.Point(13, 31)
        Me.lblFB_Tabakbehaelter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Tabakbehaelter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Tabakbehaelter.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Tabakbehaelter.Name = "lblFB_Tabakbehaelter"
        Me.lblFB_Tabakbehaelter.Size = New System.Drawing.Size(450, 53)
        Me.lblFB_Tabakbehaelter.TabIndex = 0
        Me.lblFB_Tabakbehaelter.Text = "Werden zur Aufnahme von Tabakresten nur doppelwandige Metallbehälter mit selbstt" & _
            "ätig schließenden nicht brennbaren Deckeln verwendet?"
        '
        'grpFB_Besitzverhaeltnisse
        '
        Me.grpFB_Besitzverhaeltnisse.AktivesPanel = False
        Me.grpFB_Besitzverhaeltnisse.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpFB_Besitzverhaeltnisse.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpFB_Besitzverhaeltnisse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFB_Besitzverhaeltnisse.Appearance.Options.UseBackColor = True
        Me.grpFB_Besitzverhaeltnisse.Appearance.Options.UseBorderColor = True
        Me.grpFB_Besitzverhaeltnisse.Appearance.Options.UseFont = True
        Me.grpFB_Besitzverhaeltnisse.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFB_Besitzverhaeltnisse.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpFB_Besitzverhaeltnisse.AppearanceCaption.Options.UseFont = True
        Me.grpFB_Besitzverhaeltnisse.AppearanceCaption.Options.UseForeColor = True
        Me.grpFB_Besitzverhaeltnisse.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.GenLabel2)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.GenLabel1)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.txtFB_VorbetriebeZeitraum)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.optFB_Besitz_Einrichtung)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.lblFB_VorbetriebeZeitraum)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.optFB_Vorbetriebe)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.lblFB_Vorbetriebe)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.txtFB_UnterpaechterAnschrift)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.lblFB_UnterpaechterAnschrift)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.txtFB_UnterpaechterName)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.lblFB_UnterpaechterName)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.optFB_Unterverpachtet)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.lblFB_Unterverpachtet)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.lblFB_Besitz_Einrichtung)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.txtFB_Besitz_EinrichtungSeit)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.lblFB_Besitz_EinrichtungSeit)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.txtFB_Besitz_RaeumeSeit)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.optFB_Besitz_Raeume)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.lblFB_Besitz_RaeumeSeit)
        Me.grpFB_Besitzverhaeltnisse.Controls.Add(Me.lblFB_Besitz_Raeume)
        Me.grpFB_Besitzverhaeltnisse.Label = "Besitzverhältnisse"
        Me.grpFB_Besitzverhaeltnisse.Location = New System.Drawing.Point(0, 565)
        Me.grpFB_Besitzverhaeltnisse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpFB_Besitzverhaeltnisse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpFB_Besitzverhaeltnisse.Margin = New System.Windows.Forms.Padding(5)
        Me.grpFB_Besitzverhaeltnisse.Name = "grpFB_Besitzverhaeltnisse"
        Me.grpFB_Besitzverhaeltnisse.Padding = New System.Windows.Forms.Padding(5)
        Me.grpFB_Besitzverhaeltnisse.Size = New System.Drawing.Size(943, 323)
        Me.grpFB_Besitzverhaeltnisse.TabIndex = 8
        Me.grpFB_Besitzverhaeltnisse.UseDisabledStatePainter = False
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel2.Location = New System.Drawing.Point(575, 127)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(72, 16)
        Me.GenLabel2.TabIndex = 110
        Me.GenLabel2.Text = "(TT.MM.JJJJ)"
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel1.Location = New System.Drawing.Point(575, 63)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(72, 16)
        Me.GenLabel1.TabIndex = 109
        Me.GenLabel1.Text = "(TT.MM.JJJJ)"
        '
        'txtFB_VorbetriebeZeitraum
        '
        Me.txtFB_VorbetriebeZeitraum.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFB_VorbetriebeZeitraum.Enabled = False
        Me.txtFB_VorbetriebeZeitraum.Fehlermeldung = Nothing
        Me.txtFB_VorbetriebeZeitraum.HideValueByDisabling = True
        Me.txtFB_VorbetriebeZeitraum.IsError = False
        Me.txtFB_VorbetriebeZeitraum.IsPflichtfeld = False
        Me.txtFB_VorbetriebeZeitraum.IsReadOnly = False
        Me.txtFB_VorbetriebeZeitraum.KillValueByDisabling = False
        Me.txtFB_VorbetriebeZeitraum.Location = New System.Drawing.Point(468, 283)
        Me.txtFB_VorbetriebeZeitraum.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_VorbetriebeZeitraum.Name = "txtFB_VorbetriebeZeitraum"
        Me.txtFB_VorbetriebeZeitraum.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VorbetriebeZeitraum.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VorbetriebeZeitraum.Properties.Appearance.Options.UseFont = True
        Me.txtFB_VorbetriebeZeitraum.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_VorbetriebeZeitraum.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_VorbetriebeZeitraum.Properties.AutoHeight = False
        Me.txtFB_VorbetriebeZeitraum.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_VorbetriebeZeitraum.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_VorbetriebeZeitraum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_VorbetriebeZeitraum.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_VorbetriebeZeitraum.TabIndex = 17
        Me.txtFB_VorbetriebeZeitraum.ToolTip = "z.B. ""von Juni bis August"" oder ""15.12.-06.01."" oder ""während der Sommerpause"""
        '
        'optFB_Besitz_Einrichtung
        '
        Me.optFB_Besitz_Einrichtung.Location = New System.Drawing.Point(468, 90)
        Me.optFB_Besitz_Einrichtung.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optFB_Besitz_Einrichtung.Name = "optFB_Besitz_Einrichtung"
        Me.optFB_Besitz_Einrichtung.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Besitz_Einrichtung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Besitz_Einrichtung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Besitz_Einrichtung.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Besitz_Einrichtung.Properties.Appearance.Options.UseFont = True
        Me.optFB_Besitz_Einrichtung.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Besitz_Einrichtung.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Besitz_Einrichtung.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Besitz_Einrichtung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Besitz_Einrichtung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Besitz_Einrichtung.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Eigentümer"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Pächter")})
        Me.optFB_Besitz_Einrichtung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Besitz_Einrichtung.Size = New System.Drawing.Size(209, 25)
        Me.optFB_Besitz_Einrichtung.TabIndex = 5
        '
        'lblFB_VorbetriebeZeitraum
        '
        Me.lblFB_VorbetriebeZeitraum.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_VorbetriebeZeitraum.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_VorbetriebeZeitraum.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_VorbetriebeZeitraum.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_VorbetriebeZeitraum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_VorbetriebeZeitraum.Location = New System.Drawing.Point(24, 288)
        Me.lblFB_VorbetriebeZeitraum.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_VorbetriebeZeitraum.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_VorbetriebeZeitraum.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_VorbetriebeZeitraum.Name = "lblFB_VorbetriebeZeitraum"
        Me.lblFB_VorbetriebeZeitraum.Size = New System.Drawing.Size(198, 14)
        Me.lblFB_VorbetriebeZeitraum.TabIndex = 16
        Me.lblFB_VorbetriebeZeitraum.Text = "Wenn ja, in welchem Zeitraum?"
        '
        'optFB_Vorbetriebe
        '
        Me.optFB_Vorbetriebe.Location = New System.Drawing.Point(468, 251)
        Me.optFB_Vorbetriebe.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_Vorbetriebe.Name = "optFB_Vorbetriebe"
        Me.optFB_Vorbetriebe.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Vorbetriebe.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Vorbetriebe.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Vorbetriebe.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Vorbetriebe.Properties.Appearance.Options.UseFont = True
        Me.optFB_Vorbetriebe.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Vorbetriebe.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Vorbetriebe.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Vorbetriebe.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Vorbetriebe.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Vorbetriebe.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Vorbetriebe.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Vorbetriebe.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Vorbetriebe.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Vorbetriebe.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Vorbetriebe.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Vorbetriebe.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Vorbetriebe.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Vorbetriebe.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Vorbetriebe.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Vorbetriebe.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Vorbetriebe.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Vorbetriebe.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Vorbetriebe.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Vorbetriebe.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Vorbetriebe.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Vorbetriebe.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Vorbetriebe.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Vorbetriebe.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Vorbetriebe.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Vorbetriebe.TabIndex = 15
        '
        'lblFB_Vorbetriebe
        '
        Me.lblFB_Vorbetriebe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Vorbetriebe.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Vorbetriebe.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Vorbetriebe.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Vorbetriebe.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Vorbetriebe.Location = New System.Drawing.Point(13, 255)
        Me.lblFB_Vorbetriebe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Vorbetriebe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Vorbetriebe.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Vorbetriebe.Name = "lblFB_Vorbetriebe"
        Me.lblFB_Vorbetriebe.Size = New System.Drawing.Size(450, 14)
        Me.lblFB_Vorbetriebe.TabIndex = 14
        Me.lblFB_Vorbetriebe.Text = "Wurden in den letzten 5 Jahren gleiche oder ähnliche Betriebe geführt?"
        '
        'txtFB_UnterpaechterAnschrift
        '
        Me.txtFB_UnterpaechterAnschrift.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFB_UnterpaechterAnschrift.Enabled = False
        Me.txtFB_UnterpaechterAnschrift.Fehlermeldung = Nothing
        Me.txtFB_UnterpaechterAnschrift.HideValueByDisabling = True
        Me.txtFB_UnterpaechterAnschrift.IsError = False
        Me.txtFB_UnterpaechterAnschrift.IsPflichtfeld = False
        Me.txtFB_UnterpaechterAnschrift.IsReadOnly = False
        Me.txtFB_UnterpaechterAnschrift.KillValueByDisabling = False
        Me.txtFB_UnterpaechterAnschrift.Location = New System.Drawing.Point(468, 219)
        Me.txtFB_UnterpaechterAnschrift.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_UnterpaechterAnschrift.Name = "txtFB_UnterpaechterAnschrift"
        Me.txtFB_UnterpaechterAnschrift.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_UnterpaechterAnschrift.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_UnterpaechterAnschrift.Properties.Appearance.Options.UseFont = True
        Me.txtFB_UnterpaechterAnschrift.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_UnterpaechterAnschrift.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_UnterpaechterAnschrift.Properties.AutoHeight = False
        Me.txtFB_UnterpaechterAnschrift.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_UnterpaechterAnschrift.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_UnterpaechterAnschrift.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_UnterpaechterAnschrift.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_UnterpaechterAnschrift.TabIndex = 13
        Me.txtFB_UnterpaechterAnschrift.ToolTip = "z.B. ""von Juni bis August"" oder ""15.12.-06.01."" oder ""während der Sommerpause"""
        '
        'lblFB_UnterpaechterAnschrift
        '
        Me.lblFB_UnterpaechterAnschrift.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_UnterpaechterAnschrift.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_UnterpaechterAnschrift.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_UnterpaechterAnschrift.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_UnterpaechterAnschrift.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_UnterpaechterAnschrift.Location = New System.Drawing.Point(24, 224)
        Me.lblFB_UnterpaechterAnschrift.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class

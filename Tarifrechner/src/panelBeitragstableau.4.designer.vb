Partial Class panelBeitragstableau
  Inherits System.Windows.Forms.UserControl

  'ACHTUNG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
  'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
  'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart5()

    '
    'lblBeitragsberechnungNettobeitrag
    '
    Me.lblBeitragsberechnungNettobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungNettobeitrag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungNettobeitrag.Name = "lblBeitragsberechnungNettobeitrag"
    Me.lblBeitragsberechnungNettobeitrag.Size = New System.Drawing.Size(132, 14)
    Me.lblBeitragsberechnungNettobeitrag.TabIndex = 9
    Me.lblBeitragsberechnungNettobeitrag.Text = "Beitrag (gemäß Tarif)"
    '
    'lblBeitragsberechnungDauernachlass
    '
    Me.lblBeitragsberechnungDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungDauernachlass.Location = New System.Drawing.Point(12, 334)
    Me.lblBeitragsberechnungDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungDauernachlass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungDauernachlass.Name = "lblBeitragsberechnungDauernachlass"
    Me.lblBeitragsberechnungDauernachlass.Size = New System.Drawing.Size(110, 14)
    Me.lblBeitragsberechnungDauernachlass.TabIndex = 17
    Me.lblBeitragsberechnungDauernachlass.Text = "./. Dauernachlass"
    '
    'lblBeitragsberechnungZwischensumme
    '
    Me.lblBeitragsberechnungZwischensumme.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungZwischensumme.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungZwischensumme.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungZwischensumme.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungZwischensumme.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungZwischensumme.Location = New System.Drawing.Point(12, 174)
    Me.lblBeitragsberechnungZwischensumme.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungZwischensumme.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungZwischensumme.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungZwischensumme.Name = "lblBeitragsberechnungZwischensumme"
    Me.lblBeitragsberechnungZwischensumme.Size = New System.Drawing.Size(174, 14)
    Me.lblBeitragsberechnungZwischensumme.TabIndex = 25
    Me.lblBeitragsberechnungZwischensumme.Text = "Beitrag (gemäß Kalkulation)"
    '
    'lblBeitragsberechnungBeitrag
    '
    Me.lblBeitragsberechnungBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungBeitrag.Location = New System.Drawing.Point(12, 418)
    Me.lblBeitragsberechnungBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungBeitrag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungBeitrag.Name = "lblBeitragsberechnungBeitrag"
    Me.lblBeitragsberechnungBeitrag.Size = New System.Drawing.Size(169, 14)
    Me.lblBeitragsberechnungBeitrag.TabIndex = 33
    Me.lblBeitragsberechnungBeitrag.Text = "Beitrag (gemäß Zahlweise)"
    '
    'lblBeitragsberechnungVersSteuer
    '
    Me.lblBeitragsberechnungVersSteuer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungVersSteuer.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungVersSteuer.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungVersSteuer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungVersSteuer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungVersSteuer.Location = New System.Drawing.Point(12, 450)
    Me.lblBeitragsberechnungVersSteuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungVersSteuer.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungVersSteuer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungVersSteuer.Name = "lblBeitragsberechnungVersSteuer"
    Me.lblBeitragsberechnungVersSteuer.Size = New System.Drawing.Size(163, 14)
    Me.lblBeitragsberechnungVersSteuer.TabIndex = 41
    Me.lblBeitragsberechnungVersSteuer.Text = "zzgl. Versicherungsteuer"
    '
    'lblBeitragsberechnungGesamtbeitrag
    '
    Me.lblBeitragsberechnungGesamtbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungGesamtbeitrag.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungGesamtbeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungGesamtbeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungGesamtbeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungGesamtbeitrag.Location = New System.Drawing.Point(12, 482)
    Me.lblBeitragsberechnungGesamtbeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungGesamtbeitrag.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungGesamtbeitrag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungGesamtbeitrag.Name = "lblBeitragsberechnungGesamtbeitrag"
    Me.lblBeitragsberechnungGesamtbeitrag.Size = New System.Drawing.Size(97, 14)
    Me.lblBeitragsberechnungGesamtbeitrag.TabIndex = 49
    Me.lblBeitragsberechnungGesamtbeitrag.Text = "Gesamtbeitrag"
    '
    'lblBeitragsberechnungDUMMY
    '
    Me.lblBeitragsberechnungDUMMY.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungDUMMY.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungDUMMY.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungDUMMY.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungDUMMY.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungDUMMY.Dock = System.Windows.Forms.DockStyle.Right
    Me.lblBeitragsberechnungDUMMY.Location = New System.Drawing.Point(937, 25)
    Me.lblBeitragsberechnungDUMMY.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungDUMMY.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungDUMMY.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungDUMMY.Name = "lblBeitragsberechnungDUMMY"
    Me.lblBeitragsberechnungDUMMY.Size = New System.Drawing.Size(0, 486)
    Me.lblBeitragsberechnungDUMMY.TabIndex = 1
    Me.lblBeitragsberechnungDUMMY.Text = "Label"
    '
    'lblBeitragsberechnungFeuer
    '
    Me.lblBeitragsberechnungFeuer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungFeuer.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungFeuer.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungFeuer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungFeuer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungFeuer.Location = New System.Drawing.Point(208, 54)
    Me.lblBeitragsberechnungFeuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungFeuer.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungFeuer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungFeuer.Name = "lblBeitragsberechnungFeuer"
    Me.lblBeitragsberechnungFeuer.Size = New System.Drawing.Size(36, 14)
    Me.lblBeitragsberechnungFeuer.TabIndex = 2
    Me.lblBeitragsberechnungFeuer.Text = "Feuer"
    '
    'lblBeitragsberechnungSonst
    '
    Me.lblBeitragsberechnungSonst.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungSonst.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungSonst.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungSonst.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungSonst.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungSonst.Location = New System.Drawing.Point(314, 54)
    Me.lblBeitragsberechnungSonst.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungSonst.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungSonst.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungSonst.Name = "lblBeitragsberechnungSonst"
    Me.lblBeitragsberechnungSonst.Size = New System.Drawing.Size(68, 14)
    Me.lblBeitragsberechnungSonst.TabIndex = 3
    Me.lblBeitragsberechnungSonst.Text = "ED, LW, ST"
    '
    'lblBeitragsberechnungGlas
    '
    Me.lblBeitragsberechnungGlas.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungGlas.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungGlas.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungGlas.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungGlas.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungGlas.Location = New System.Drawing.Point(420, 54)
    Me.lblBeitragsberechnungGlas.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungGlas.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungGlas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungGlas.Name = "lblBeitragsberechnungGlas"
    Me.lblBeitragsberechnungGlas.Size = New System.Drawing.Size(27, 14)
    Me.lblBeitragsberechnungGlas.TabIndex = 4
    Me.lblBeitragsberechnungGlas.Text = "Glas"
    '
    'lblBeitragsberechnungTransport
    '
    Me.lblBeitragsberechnungTransport.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungTransport.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungTransport.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungTransport.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungTransport.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungTransport.Location = New System.Drawing.Point(526, 54)
    Me.lblBeitragsberechnungTransport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungTransport.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungTransport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungTransport.Name = "lblBeitragsberechnungTransport"
    Me.lblBeitragsberechnungTransport.Size = New System.Drawing.Size(81, 14)
    Me.lblBeitragsberechnungTransport.TabIndex = 5
    Me.lblBeitragsberechnungTransport.Text = "Werkverkehr"
    '
    'lblBeitragsberechnungElektronik
    '
    Me.lblBeitragsberechnungElektronik.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungElektronik.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungElektronik.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungElektronik.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungElektronik.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungElektronik.Location = New System.Drawing.Point(632, 54)
    Me.lblBeitragsberechnungElektronik.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungElektronik.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungElektronik.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungElektronik.Name = "lblBeitragsberechnungElektronik"
    Me.lblBeitragsberechnungElektronik.Size = New System.Drawing.Size(62, 14)
    Me.lblBeitragsberechnungElektronik.TabIndex = 6
    Me.lblBeitragsberechnungElektronik.Text = "Elektronik"
    '
    'lblBeitragsberechnungHaftpflicht
    '
    Me.lblBeitragsberechnungHaftpflicht.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungHaftpflicht.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungHaftpflicht.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungHaftpflicht.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungHaftpflicht.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungHaftpflicht.Location = New System.Drawing.Point(738, 54)
    Me.lblBeitragsberechnungHaftpflicht.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungHaftpflicht.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungHaftpflicht.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungHaftpflicht.Name = "lblBeitragsberechnungHaftpflicht"
    Me.lblBeitragsberechnungHaftpflicht.Size = New System.Drawing.Size(63, 14)
    Me.lblBeitragsberechnungHaftpflicht.TabIndex = 7
    Me.lblBeitragsberechnungHaftpflicht.Text = "Haftpflicht"
    '
    'lblBeitragsberechnungGesamt
    '
    Me.lblBeitragsberechnungGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
    Me.lblBeitragsberechnungGesamt.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungGesamt.Location = New System.Drawing.Point(844, 54)
    Me.lblBeitragsberechnungGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungGesamt.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungGesamt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungGesamt.Name = "lblBeitragsberechnungGesamt"
    Me.lblBeitragsberechnungGesamt.Size = New System.Drawing.Size(50, 14)
    Me.lblBeitragsberechnungGesamt.TabIndex = 8
    Me.lblBeitragsberechnungGesamt.Text = "Gesamt"
    '
    'lblBeitragsberechnungGebGeschäft
    '
    Me.lblBeitragsberechnungGebGeschäft.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBeitragsberechnungGebGeschäft.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBeitragsberechnungGebGeschäft.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBeitragsberechnungGebGeschäft.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblBeitragsberechnungGebGeschäft.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBeitragsberechnungGebGeschäft.Location = New System.Drawing.Point(208, 32)
    Me.lblBeitragsberechnungGebGeschäft.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBeitragsberechnungGebGeschäft.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBeitragsberechnungGebGeschäft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.lblBeitragsberechnungGebGeschäft.Name = "lblBeitragsberechnungGebGeschäft"
    Me.lblBeitragsberechnungGebGeschäft.Size = New System.Drawing.Size(176, 14)
    Me.lblBeitragsberechnungGebGeschäft.TabIndex = 0
    Me.lblBeitragsberechnungGebGeschäft.Text = "Geb. Geschäftsversicherung"
    '
    'curBB_F_NB
    '
    Me.curBB_F_NB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curBB_F_NB.EditValue = ""
    Me.curBB_F_NB.Fehlermeldung = Nothing
    Me.curBB_F_NB.HideValueByDisabling = False
    Me.curBB_F_NB.IsError = False
    Me.curBB_F_NB.IsPflichtfeld = False
    Me.curBB_F_NB.IsReadOnly = True
    Me.curBB_F_NB.KillValueByDisabling = True
    Me.curBB_F_NB.Location = New System.Drawing.Point(208, 74)
    Me.curBB_F_NB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.curBB_F_NB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.curBB_F_NB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curBB_F_NB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.curBB_F_NB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.curBB_F_NB.Name = "curBB_F_NB"
    Me.curBB_F_NB.NullByDisabled = True
    Me.curBB_F_NB.NumericFormat = "n2"
    Me.curBB_F_NB.Precision = 2
    Me.curBB_F_NB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
    Me.curBB_F_NB.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
    Me.curBB_F_NB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_NB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_NB.Properties.Appearance.Options.UseBackColor = True
    Me.curBB_F_NB.Properties.Appearance.Options.UseFont = True
    Me.curBB_F_NB.Properties.Appearance.Options.UseForeColor = True
    Me.curBB_F_NB.Properties.Appearance.Options.UseTextOptions = True
    Me.curBB_F_NB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curBB_F_NB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curBB_F_NB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_NB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_NB.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.curBB_F_NB.Properties.AppearanceDisabled.Options.UseFont = True
    Me.curBB_F_NB.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.curBB_F_NB.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.curBB_F_NB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curBB_F_NB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_NB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_NB.Properties.AppearanceFocused.Options.UseFont = True
    Me.curBB_F_NB.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.curBB_F_NB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curBB_F_NB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_NB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_NB.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.curBB_F_NB.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.curBB_F_NB.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.curBB_F_NB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.curBB_F_NB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curBB_F_NB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curBB_F_NB.Properties.AutoHeight = False
    Me.curBB_F_NB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
    Me.curBB_F_NB.Properties.DisplayFormat.FormatString = "n2"
    Me.curBB_F_NB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.curBB_F_NB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.curBB_F_NB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.curBB_F_NB.Properties.ReadOnly = True
    Me.curBB_F_NB.Round1000 = False
    Me.curBB_F_NB.ShowErrorMsg = True
    Me.curBB_F_NB.ShowZeroValue = False
    Me.curBB_F_NB.Size = New System.Drawing.Size(80, 25)
    Me.curBB_F_NB.TabIndex = 10
    Me.curBB_F_NB.TabStop = False
    '
    'curBB_F_DN
    '
    Me.curBB_F_DN.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curBB_F_DN.EditValue = ""
    Me.curBB_F_DN.Fehlermeldung = Nothing
    Me.curBB_F_DN.HideValueByDisabling = False
    Me.curBB_F_DN.IsError = False
    Me.curBB_F_DN.IsPflichtfeld = False
    Me.curBB_F_DN.IsReadOnly = True
    Me.curBB_F_DN.KillValueByDisabling = True
    Me.curBB_F_DN.Location = New System.Drawing.Point(208, 330)
    Me.curBB_F_DN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.curBB_F_DN.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.curBB_F_DN.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curBB_F_DN.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.curBB_F_DN.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.curBB_F_DN.Name = "curBB_F_DN"
    Me.curBB_F_DN.NullByDisabled = True
    Me.curBB_F_DN.NumericFormat = "n2"
    Me.curBB_F_DN.Precision = 2
    Me.curBB_F_DN.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
    Me.curBB_F_DN.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
    Me.curBB_F_DN.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_DN.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_DN.Properties.Appearance.Options.UseBackColor = True
    Me.curBB_F_DN.Properties.Appearance.Options.UseFont = True
    Me.curBB_F_DN.Properties.Appearance.Options.UseForeColor = True
    Me.curBB_F_DN.Properties.Appearance.Options.UseTextOptions = True
    Me.curBB_F_DN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curBB_F_DN.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curBB_F_DN.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_DN.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_DN.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.curBB_F_DN.Properties.AppearanceDisabled.Options.UseFont = True
    Me.curBB_F_DN.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.curBB_F_DN.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.curBB_F_DN.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curBB_F_DN.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_DN.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_DN.Properties.AppearanceFocused.Options.UseFont = True
    Me.curBB_F_DN.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.curBB_F_DN.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curBB_F_DN.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_DN.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_DN.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.curBB_F_DN.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.curBB_F_DN.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.curBB_F_DN.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.curBB_F_DN.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curBB_F_DN.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curBB_F_DN.Properties.AutoHeight = False
    Me.curBB_F_DN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
    Me.curBB_F_DN.Properties.DisplayFormat.FormatString = "n2"
    Me.curBB_F_DN.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.curBB_F_DN.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.curBB_F_DN.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.curBB_F_DN.Properties.ReadOnly = True
    Me.curBB_F_DN.Round1000 = False
    Me.curBB_F_DN.ShowErrorMsg = True
    Me.curBB_F_DN.ShowZeroValue = False
    Me.curBB_F_DN.Size = New System.Drawing.Size(80, 25)
    Me.curBB_F_DN.TabIndex = 18
    Me.curBB_F_DN.TabStop = False
    '
    'curBB_F_ZS
    '
    Me.curBB_F_ZS.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curBB_F_ZS.EditValue = ""
    Me.curBB_F_ZS.Fehlermeldung = Nothing
    Me.curBB_F_ZS.HideValueByDisabling = False
    Me.curBB_F_ZS.IsError = False
    Me.curBB_F_ZS.IsPflichtfeld = False
    Me.curBB_F_ZS.IsReadOnly = True
    Me.curBB_F_ZS.KillValueByDisabling = True
    Me.curBB_F_ZS.Location = New System.Drawing.Point(208, 170)
    Me.curBB_F_ZS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.curBB_F_ZS.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.curBB_F_ZS.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curBB_F_ZS.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.curBB_F_ZS.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.curBB_F_ZS.Name = "curBB_F_ZS"
    Me.curBB_F_ZS.NullByDisabled = True
    Me.curBB_F_ZS.NumericFormat = "n2"
    Me.curBB_F_ZS.Precision = 2
    Me.curBB_F_ZS.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
    Me.curBB_F_ZS.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
    Me.curBB_F_ZS.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_ZS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_ZS.Properties.Appearance.Options.UseBackColor = True
    Me.curBB_F_ZS.Properties.Appearance.Options.UseFont = True
    Me.curBB_F_ZS.Properties.Appearance.Options.UseForeColor = True
    Me.curBB_F_ZS.Properties.Appearance.Options.UseTextOptions = True
    Me.curBB_F_ZS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curBB_F_ZS.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curBB_F_ZS.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_ZS.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_ZS.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.curBB_F_ZS.Properties.AppearanceDisabled.Options.UseFont = True
    Me.curBB_F_ZS.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.curBB_F_ZS.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.curBB_F_ZS.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curBB_F_ZS.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_ZS.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_ZS.Properties.AppearanceFocused.Options.UseFont = True
    Me.curBB_F_ZS.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.curBB_F_ZS.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curBB_F_ZS.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_ZS.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_ZS.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.curBB_F_ZS.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.curBB_F_ZS.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.curBB_F_ZS.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.curBB_F_ZS.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curBB_F_ZS.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curBB_F_ZS.Properties.AutoHeight = False
    Me.curBB_F_ZS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
    Me.curBB_F_ZS.Properties.DisplayFormat.FormatString = "n2"
    Me.curBB_F_ZS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.curBB_F_ZS.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.curBB_F_ZS.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.curBB_F_ZS.Properties.ReadOnly = True
    Me.curBB_F_ZS.Round1000 = False
    Me.curBB_F_ZS.ShowErrorMsg = True
    Me.curBB_F_ZS.ShowZeroValue = False
    Me.curBB_F_ZS.Size = New System.Drawing.Size(80, 25)
    Me.curBB_F_ZS.TabIndex = 26
    Me.curBB_F_ZS.TabStop = False
    '
    'curBB_F_ZW
    '
    Me.curBB_F_ZW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curBB_F_ZW.EditValue = ""
    Me.curBB_F_ZW.Fehlermeldung = Nothing
    Me.curBB_F_ZW.HideValueByDisabling = False
    Me.curBB_F_ZW.IsError = False
    Me.curBB_F_ZW.IsPflichtfeld = False
    Me.curBB_F_ZW.IsReadOnly = True
    Me.curBB_F_ZW.KillValueByDisabling = True
    Me.curBB_F_ZW.Location = New System.Drawing.Point(208, 414)
    Me.curBB_F_ZW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.curBB_F_ZW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.curBB_F_ZW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curBB_F_ZW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.curBB_F_ZW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.curBB_F_ZW.Name = "curBB_F_ZW"
    Me.curBB_F_ZW.NullByDisabled = True
    Me.curBB_F_ZW.NumericFormat = "n2"
    Me.curBB_F_ZW.Precision = 2
    Me.curBB_F_ZW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
    Me.curBB_F_ZW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
    Me.curBB_F_ZW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_ZW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_ZW.Properties.Appearance.Options.UseBackColor = True
    Me.curBB_F_ZW.Properties.Appearance.Options.UseFont = True
    Me.curBB_F_ZW.Properties.Appearance.Options.UseForeColor = True
    Me.curBB_F_ZW.Properties.Appearance.Options.UseTextOptions = True
    Me.curBB_F_ZW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curBB_F_ZW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curBB_F_ZW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_ZW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_ZW.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.curBB_F_ZW.Properties.AppearanceDisabled.Options.UseFont = True
    Me.curBB_F_ZW.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.curBB_F_ZW.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.curBB_F_ZW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curBB_F_ZW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_ZW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_ZW.Properties.AppearanceFocused.Options.UseFont = True
    Me.curBB_F_ZW.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.curBB_F_ZW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curBB_F_ZW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curBB_F_ZW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.curBB_F_ZW.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.curBB_F_ZW.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.curBB_F_ZW.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.curBB_F_ZW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.curBB_F_ZW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curBB_F_ZW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curBB_F_ZW.Properties.AutoHeight = False
    Me.curBB_F_ZW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
    Me.curBB_F_ZW.Properties.DisplayFormat.FormatString = "n2"
    Me.curBB_F_ZW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.curBB_F_ZW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.curBB_F_ZW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.curBB_F_ZW.Properties.ReadOnly = True
    Me.curBB_F_ZW.Round1000 = False
    Me.curBB_F_ZW.ShowErrorMsg = True
    Me.curBB_F_ZW.ShowZeroValue = False
    Me.curBB_F_ZW.Size = New System.Drawing.Size(80, 25)
    Me.curBB_F_ZW.TabIndex = 34
    Me.curBB_F_ZW.TabStop = False
    '
    'curBB_F_VS
    '
    Me.curBB_F_VS.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curBB_F_VS.EditValue = ""
    Me.curBB_F_VS.Fehlermeldung = Nothing
    Me.curBB_F_VS.HideValueByDisabling = False
    Me.curBB_F_VS.IsError = False
    Me.curBB_F_VS.IsPflichtfeld = False
    Me.curBB_F_VS.IsReadOnly = True

  End Sub

End Class

Partial Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPanelProdukterweiterungen))
        '
        'risiko707000
        '
        Me.risiko707000.Location = New System.Drawing.Point(15, 280)
        Me.risiko707000.ManuellerBS = False
        Me.risiko707000.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko707000.Name = "risiko707000"
        Me.risiko707000.ShowBeitrag = True
        Me.risiko707000.ShowControl = False
        Me.risiko707000.ShowInfo = True
        Me.risiko707000.ShowMenge = True
        Me.risiko707000.ShowMindestbeitrag = True
        Me.risiko707000.Size = New System.Drawing.Size(928, 120)
        Me.risiko707000.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko707000.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko707000.SuffixMenge = " "
        Me.risiko707000.TabIndex = 2
        Me.risiko707000.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko707000.Wagnis = Nothing
        '
        'risiko707900
        '
        Me.risiko707900.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko707900.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko707900.EditableBeitragssatz = False
        Me.risiko707900.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko707900.Infotext = ""
        Me.risiko707900.LabelBS = "Beitragssatz"
        Me.risiko707900.LabelMenge = "Menge"
        Me.risiko707900.LabelRisiko = "Zeile 1"
        Me.risiko707900.Location = New System.Drawing.Point(15, 405)
        Me.risiko707900.ManuellerBS = False
        Me.risiko707900.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko707900.Name = "risiko707900"
        Me.risiko707900.ShowBeitrag = True
        Me.risiko707900.ShowControl = False
        Me.risiko707900.ShowInfo = True
        Me.risiko707900.ShowMenge = True
        Me.risiko707900.ShowMindestbeitrag = True
        Me.risiko707900.Size = New System.Drawing.Size(928, 120)
        Me.risiko707900.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko707900.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko707900.SuffixMenge = " "
        Me.risiko707900.TabIndex = 3
        Me.risiko707900.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko707900.Wagnis = Nothing
        '
        'grpBHV22
        '
        Me.grpBHV22.AktivesPanel = True
        Me.grpBHV22.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV22.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV22.Appearance.Options.UseBackColor = True
        Me.grpBHV22.Appearance.Options.UseBorderColor = True
        Me.grpBHV22.Appearance.Options.UseFont = True
        Me.grpBHV22.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV22.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV22.AppearanceCaption.Options.UseFont = True
        Me.grpBHV22.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV22.Controls.Add(Me.risiko110700)
        Me.grpBHV22.Label = "Hufbeschlag und Hufpflege" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpBHV22.Location = New System.Drawing.Point(0, 5222)
        Me.grpBHV22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV22.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV22.Name = "grpBHV22"
        Me.grpBHV22.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV22.Size = New System.Drawing.Size(944, 132)
        Me.grpBHV22.TabIndex = 0
        '
        'risiko110700
        '
        Me.risiko110700.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko110700.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko110700.EditableBeitragssatz = False
        Me.risiko110700.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko110700.Infotext = ""
        Me.risiko110700.LabelBS = "Beitragssatz"
        Me.risiko110700.LabelMenge = "Menge"
        Me.risiko110700.LabelRisiko = "Zeile 1"
        Me.risiko110700.Location = New System.Drawing.Point(15, 30)
        Me.risiko110700.ManuellerBS = False
        Me.risiko110700.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko110700.Name = "risiko110700"
        Me.risiko110700.ShowBeitrag = True
        Me.risiko110700.ShowControl = False
        Me.risiko110700.ShowInfo = True
        Me.risiko110700.ShowMenge = True
        Me.risiko110700.ShowMindestbeitrag = False
        Me.risiko110700.Size = New System.Drawing.Size(928, 88)
        Me.risiko110700.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko110700.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko110700.SuffixMenge = " "
        Me.risiko110700.TabIndex = 0
        Me.risiko110700.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko110700.Wagnis = Nothing
        '
        'grpBHV15_21
        '
        Me.grpBHV15_21.AktivesPanel = True
        Me.grpBHV15_21.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV15_21.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV15_21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV15_21.Appearance.Options.UseBackColor = True
        Me.grpBHV15_21.Appearance.Options.UseBorderColor = True
        Me.grpBHV15_21.Appearance.Options.UseFont = True
        Me.grpBHV15_21.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV15_21.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV15_21.AppearanceCaption.Options.UseFont = True
        Me.grpBHV15_21.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV15_21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV15_21.Controls.Add(Me.risiko465701)
        Me.grpBHV15_21.Controls.Add(Me.risiko465702)
        Me.grpBHV15_21.Controls.Add(Me.risiko496200)
        Me.grpBHV15_21.Controls.Add(Me.risiko400111)
        Me.grpBHV15_21.Controls.Add(Me.risiko465800)
        Me.grpBHV15_21.Controls.Add(Me.risiko465801)
        Me.grpBHV15_21.Controls.Add(Me.risiko464300)
        Me.grpBHV15_21.Label = "Freizeit/Veranstaltungen/Umzüge"
        Me.grpBHV15_21.Location = New System.Drawing.Point(0, 4421)
        Me.grpBHV15_21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV15_21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV15_21.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV15_21.Name = "grpBHV15_21"
        Me.grpBHV15_21.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV15_21.Size = New System.Drawing.Size(944, 791)
        Me.grpBHV15_21.TabIndex = 0
        '
        'risiko465701
        '
        Me.risiko465701.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko465701.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko465701.EditableBeitragssatz = False
        Me.risiko465701.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko465701.Infotext = ""
        Me.risiko465701.LabelBS = "Beitragssatz"
        Me.risiko465701.LabelMenge = "Menge"
        Me.risiko465701.LabelRisiko = "Zeile 1"
        Me.risiko465701.Location = New System.Drawing.Point(15, 30)
        Me.risiko465701.ManuellerBS = False
        Me.risiko465701.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko465701.Name = "risiko465701"
        Me.risiko465701.ShowBeitrag = True
        Me.risiko465701.ShowControl = False
        Me.risiko465701.ShowInfo = True
        Me.risiko465701.ShowMenge = True
        Me.risiko465701.ShowMindestbeitrag = True
        Me.risiko465701.Size = New System.Drawing.Size(928, 120)
        Me.risiko465701.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko465701.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko465701.SuffixMenge = " "
        Me.risiko465701.TabIndex = 0
        Me.risiko465701.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko465701.Wagnis = Nothing
        '
        'risiko465702
        '
        Me.risiko465702.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko465702.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko465702.EditableBeitragssatz = False
        Me.risiko465702.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko465702.Infotext = ""
        Me.risiko465702.LabelBS = "Beitragssatz"
        Me.risiko465702.LabelMenge = "Menge"
        Me.risiko465702.LabelRisiko = "Zeile 1"
        Me.risiko465702.Location = New System.Drawing.Point(15, 150)
        Me.risiko465702.ManuellerBS = False
        Me.risiko465702.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko465702.Name = "risiko465702"
        Me.risiko465702.ShowBeitrag = True
        Me.risiko465702.ShowControl = False
        Me.risiko465702.ShowInfo = True
        Me.risiko465702.ShowMenge = True
        Me.risiko465702.ShowMindestbeitrag = True
        Me.risiko465702.Size = New System.Drawing.Size(928, 120)
        Me.risiko465702.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko465702.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko465702.SuffixMenge = " "
        Me.risiko465702.TabIndex = 1
        Me.risiko465702.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko465702.Wagnis = Nothing
        '
        'risiko496200
        '
        Me.risiko496200.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko496200.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko496200.EditableBeitragssatz = False
        Me.risiko496200.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko496200.Infotext = ""
        Me.risiko496200.LabelBS = "Beitragssatz"
        Me.risiko496200.LabelMenge = "Menge"
        Me.risiko496200.LabelRisiko = "Zeile 1"
        Me.risiko496200.Location = New System.Drawing.Point(15, 270)
        Me.risiko496200.ManuellerBS = False
        Me.risiko496200.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko496200.Name = "risiko496200"
        Me.risiko496200.ShowBeitrag = True
        Me.risiko496200.ShowControl = False
        Me.risiko496200.ShowInfo = True
        Me.risiko496200.ShowMenge = True
        Me.risiko496200.ShowMindestbeitrag = True
        Me.risiko496200.Size = New System.Drawing.Size(928, 120)
        Me.risiko496200.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko496200.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko496200.SuffixMenge = " "
        Me.risiko496200.TabIndex = 2
        Me.risiko496200.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko496200.Wagnis = Nothing
        '
        'risiko400111
        '
        Me.risiko400111.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko400111.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko400111.EditableBeitragssatz = False
        Me.risiko400111.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko400111.Infotext = ""
        Me.risiko400111.LabelBS = "Beitragssatz"
        Me.risiko400111.LabelMenge = "Menge"
        Me.risiko400111.LabelRisiko = "Zeile 1"
        Me.risiko400111.Location = New System.Drawing.Point(15, 390)
        Me.risiko400111.ManuellerBS = False
        Me.risiko400111.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko400111.Name = "risiko400111"
        Me.risiko400111.ShowBeitrag = True
        Me.risiko400111.ShowControl = False
        Me.risiko400111.ShowInfo = True
        Me.risiko400111.ShowMenge = True
        Me.risiko400111.ShowMindestbeitrag = False
        Me.risiko400111.Size = New System.Drawing.Size(928, 88)
        Me.risiko400111.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko400111.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko400111.SuffixMenge = " "
        Me.risiko400111.TabIndex = 3
        Me.risiko400111.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko400111.Wagnis = Nothing
        '
        'risiko465800
        '
        Me.risiko465800.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko465800.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko465800.EditableBeitragssatz = False
        Me.risiko465800.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko465800.Infotext = ""
        Me.risiko465800.LabelBS = "Beitragssatz"
        Me.risiko465800.LabelMenge = "Menge"
        Me.risiko465800.LabelRisiko = "Zeile 1"
        Me.risiko465800.Location = New System.Drawing.Point(15, 478)
        Me.risiko465800.ManuellerBS = False
        Me.risiko465800.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko465800.Name = "risiko465800"
        Me.risiko465800.ShowBeitrag = True
        Me.risiko465800.ShowControl = False
        Me.risiko465800.ShowInfo = True
        Me.risiko465800.ShowMenge = True
        Me.risiko465800.ShowMindestbeitrag = False
        Me.risiko465800.Size = New System.Drawing.Size(928, 88)
        Me.risiko465800.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko465800.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko465800.SuffixMenge = " "
        Me.risiko465800.TabIndex = 4
        Me.risiko465800.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko465800.Wagnis = Nothing
        '
        'risiko465801
        '
        Me.risiko465801.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko465801.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko465801.EditableBeitragssatz = False
        Me.risiko465801.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko465801.Infotext = ""
        Me.risiko465801.LabelBS = "Beitragssatz"
        Me.risiko465801.LabelMenge = "Menge"
        Me.risiko465801.LabelRisiko = "Zeile 1"
        Me.risiko465801.Location = New System.Drawing.Point(15, 566)
        Me.risiko465801.ManuellerBS = False
        Me.risiko465801.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko465801.Name = "risiko465801"
        Me.risiko465801.ShowBeitrag = True
        Me.risiko465801.ShowControl = False
        Me.risiko465801.ShowInfo = True
        Me.risiko465801.ShowMenge = True
        Me.risiko465801.ShowMindestbeitrag = False
        Me.risiko465801.Size = New System.Drawing.Size(928, 88)
        Me.risiko465801.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko465801.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko465801.SuffixMenge = " "
        Me.risiko465801.TabIndex = 5
        Me.risiko465801.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko465801.Wagnis = Nothing
        '
        'risiko464300
        '
        Me.risiko464300.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko464300.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko464300.EditableBeitragssatz = False
        Me.risiko464300.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko464300.Infotext = ""
        Me.risiko464300.LabelBS = "Beitragssatz"
        Me.risiko464300.LabelMenge = "Menge"
        Me.risiko464300.LabelRisiko = "Zeile 1"
        Me.risiko464300.Location = New System.Drawing.Point(15, 654)
        Me.risiko464300.ManuellerBS = False
        Me.risiko464300.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko464300.Name = "risiko464300"
        Me.risiko464300.ShowBeitrag = True
        Me.risiko464300.ShowControl = False
        Me.risiko464300.ShowInfo = True
        Me.risiko464300.ShowMenge = True
        Me.risiko464300.ShowMindestbeitrag = False
        Me.risiko464300.Size = New System.Drawing.Size(928, 88)
        Me.risiko464300.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko464300.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko464300.SuffixMenge = " "
        Me.risiko464300.TabIndex = 6
        Me.risiko464300.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko464300.Wagnis = Nothing
        '
        'grpBHV13_14
        '
        Me.grpBHV13_14.AktivesPanel = True
        Me.grpBHV13_14.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV13_14.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV13_14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV13_14.Appearance.Options.UseBackColor = True
        Me.grpBHV13_14.Appearance.Options.UseBorderColor = True
        Me.grpBHV13_14.Appearance.Options.UseFont = True
        Me.grpBHV13_14.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV13_14.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV13_14.AppearanceCaption.Options.UseFont = True
        Me.grpBHV13_14.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV13_14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV13_14.Controls.Add(Me.infoHauptwagnis4)
        Me.grpBHV13_14.Controls.Add(Me.risiko300102)
        Me.grpBHV13_14.Controls.Add(Me.risiko301006)
        Me.grpBHV13_14.Label = "Betriebshaftpflichtversicherung"
        Me.grpBHV13_14.Location = New System.Drawing.Point(0, 4184)
        Me.grpBHV13_14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV13_14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV13_14.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV13_14.Name = "grpBHV13_14"
        Me.grpBHV13_14.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV13_14.Size = New System.Drawing.Size(944, 227)
        Me.grpBHV13_14.TabIndex = 0
        '
        'infoHauptwagnis4
        '
        Me.infoHauptwagnis4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoHauptwagnis4.Image = CType(resources.GetObject("infoHauptwagnis4.Image"), System.Drawing.Image)
        Me.infoHauptwagnis4.Location = New System.Drawing.Point(923, 18)
        Me.infoHauptwagnis4.Margin = New System.Windows.Forms.Padding(0)
        Me.infoHauptwagnis4.Name = "infoHauptwagnis4"
        Me.infoHauptwagnis4.Size = New System.Drawing.Size(14, 14)
        Me.infoHauptwagnis4.TabIndex = 16
        Me.infoHauptwagnis4.TabStop = False
        Me.infoHauptwagnis4.Visible = False
        '
        'risiko300102
        '
        Me.risiko300102.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko300102.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko300102.EditableBeitragssatz = False
        Me.risiko300102.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko300102.Infotext = ""
        Me.risiko300102.LabelBS = "Beitragssatz"
        Me.risiko300102.LabelMenge = "Menge"
        Me.risiko300102.LabelRisiko = "Zeile 1"
        Me.risiko300102.Location = New System.Drawing.Point(15, 30)
        Me.risiko300102.ManuellerBS = False
        Me.risiko300102.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko300102.Name = "risiko300102"
        Me.risiko300102.ShowBeitrag = True
        Me.risiko300102.ShowControl = False
        Me.risiko300102.ShowInfo = True
        Me.risiko300102.ShowMenge = True
        Me.risiko300102.ShowMindestbeitrag = False
        Me.risiko300102.Size = New System.Drawing.Size(928, 88)
        Me.risiko300102.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko300102.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko300102.SuffixMenge = " "
        Me.risiko300102.TabIndex = 0
        Me.risiko300102.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko300102.Wagnis = Nothing
        '
        'risiko301006
        '
        Me.risiko301006.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko301006.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko301006.EditableBeitragssatz = False
        Me.risiko301006.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko301006.Infotext = ""
        Me.risiko301006.LabelBS = "Beitragssatz"
        Me.risiko301006.LabelMenge = "Menge"
        Me.risiko301006.LabelRisiko = "Zeile 1"
        Me.risiko301006.Location = New System.Drawing.Point(15, 118)
        Me.risiko301006.ManuellerBS = False
        Me.risiko301006.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko301006.Name = "risiko301006"
        Me.risiko301006.ShowBeitrag = True
        Me.risiko301006.ShowControl = False
        Me.risiko301006.ShowInfo = True
        Me.risiko301006.ShowMenge = True
        Me.risiko301006.ShowMindestbeitrag = False
        Me.risiko301006.Size = New System.Drawing.Size(928, 88)
        Me.risiko301006.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko301006.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko301006.SuffixMenge = " "
        Me.risiko301006.TabIndex = 1
        Me.risiko301006.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko301006.Wagnis = Nothing
        '
        'grpBHV03_06
        '
        Me.grpBHV03_06.AktivesPanel = True
        Me.grpBHV03_06.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV03_06.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV03_06.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV03_06.Appearance.Options.UseBackColor = True
        Me.grpBHV03_06.Appearance.Options.UseBorderColor = True
        Me.grpBHV03_06.Appearance.Options.UseFont = True
        Me.grpBHV03_06.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV03_06.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV03_06.AppearanceCaption.Options.UseFont = True
        Me.grpBHV03_06.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV03_06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV03_06.Controls.Add(Me.infoHauptwagnis3)
        Me.grpBHV03_06.Controls.Add(Me.risiko630802)
        Me.grpBHV03_06.Controls.Add(Me.risiko630803)
        Me.grpBHV03_06.Controls.Add(Me.risiko630900)
        Me.grpBHV03_06.Label = "Betriebshaftpflichtversicherung"
        Me.grpBHV03_06.Location = New System.Drawing.Point(0, 3846)
        Me.grpBHV03_06.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV03_06.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV03_06.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV03_06.Name = "grpBHV03_06"
        Me.grpBHV03_06.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV03_06.Size = New System.Drawing.Size(944, 328)
        Me.grpBHV03_06.TabIndex = 4
        '
        'infoHauptwagnis3
        '
        Me.infoHauptwagnis3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoHauptwagnis3.Image = CType(resources.GetObject("infoHauptwagnis3.Image"), System.Drawing.Image)
        Me.infoHauptwagnis3.Location = New System.Drawing.Point(923, 18)
        Me.infoHauptwagnis3.Margin = New System.Windows.Forms.Padding(0)
        Me.infoHauptwagnis3.Name = "infoHauptwagnis3"
        Me.infoHauptwagnis3.Size = New System.Drawing.Size(14, 14)
        Me.infoHauptwagnis3.TabIndex = 15
        Me.infoHauptwagnis3.TabStop = False
        Me.infoHauptwagnis3.Visible = False
        '
        'risiko630802
        '
        Me.risiko630802.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko630802.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko630802.EditableBeitragssatz = False
        Me.risiko630802.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko630802.Infotext = ""
        Me.risiko630802.LabelBS = "Beitragssatz"
        Me.risiko630802.LabelMenge = "Menge"
        Me.risiko630802.LabelRisiko = "Risiko"
        Me.risiko630802.Location = New System.Drawing.Point(15, 30)
        Me.risiko630802.ManuellerBS = False
        Me.risiko630802.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko630802.Name = "risiko630802"
        Me.risiko630802.ShowBeitrag = True
        Me.risiko630802.ShowControl = False
        Me.risiko630802.ShowInfo = True
        Me.risiko630802.ShowMenge = True
        Me.risiko630802.ShowMindestbeitrag = False
        Me.risiko630802.Size = New System.Drawing.Size(928, 88)
        Me.risiko630802.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko630802.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko630802.SuffixMenge = " "
        Me.risiko630802.TabIndex = 0
        Me.risiko630802.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko630802.Wagnis = Nothing
        '
        'risiko630803
        '
        Me.risiko630803.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko630803.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko630803.EditableBeitragssatz = False
        Me.risiko630803.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko630803.Infotext = ""
        Me.risiko630803.LabelBS = "Beitragssatz"
        Me.risiko630803.LabelMenge = "Menge"
        Me.risiko630803.LabelRisiko = "Risiko"
        Me.risiko630803.Location = New System.Drawing.Point(15, 118)
        Me.risiko630803.ManuellerBS = False
        Me.risiko630803.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko630803.Name = "risiko630803"
        Me.risiko630803.ShowBeitrag = True
        Me.risiko630803.ShowControl = False
        Me.risiko630803.ShowInfo = True
        Me.risiko630803.ShowMenge = True
        Me.risiko630803.ShowMindestbeitrag = False
        Me.risiko630803.Size = New System.Drawing.Size(928, 88)
        Me.risiko630803.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko630803.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko630803.SuffixMenge = " "
        Me.risiko630803.TabIndex = 1
        Me.risiko630803.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko630803.Wagnis = Nothing
        '
        'risiko630900
        '
        Me.risiko630900.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko630900.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko630900.EditableBeitragssatz = False
        Me.risiko630900.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko630900.Infotext = ""
        Me.risiko630900.LabelBS = "Beitragssatz"
        Me.risiko630900.LabelMenge = "Menge"
        Me.risiko630900.LabelRisiko = "Risiko"
        Me.risiko630900.Location = New System.Drawing.Point(15, 206)
        Me.risiko630900.ManuellerBS = False
        Me.risiko630900.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko630900.Name = "risiko630900"
        Me.risiko630900.ShowBeitrag = True
        Me.risiko630900.ShowControl = False
        Me.risiko630900.ShowInfo = True
        Me.risiko630900.ShowMenge = True
        Me.risiko630900.ShowMindestbeitrag = False
        Me.risiko630900.Size = New System.Drawing.Size(928, 88)
        Me.risiko630900.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko630900.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko630900.SuffixMenge = " "
        Me.risiko630900.TabIndex = 2
        Me.risiko630900.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko630900.Wagnis = Nothing
        '
        'grpGewaesserschaden
        '
        Me.grpGewaesserschaden.AktivesPanel = False
        Me.grpGewaesserschaden.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpGewaesserschaden.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpGewaesserschaden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpGewaesserschaden.Appearance.Options.UseBackColor = True
        Me.grpGewaesserschaden.Appearance.Options.UseBorderColor = True
        Me.grpGewaesserschaden.Appearance.Options.UseFont = True
        Me.grpGewaesserschaden.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpGewaesserschaden.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpGewaesserschaden.AppearanceCaption.Options.UseFont = True
        Me.grpGewaesserschaden.AppearanceCaption.Options.UseForeColor = True
        Me.grpGewaesserschaden.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGewaesserschaden.Controls.Add(Me.cmdAddRisiko021000)
        Me.grpGewaesserschaden.Controls.Add(Me.objDetailRisiko021000)
        Me.grpGewaesserschaden.Controls.Add(Me.curBeitragRisiko021000)
        Me.grpGewaesserschaden.Controls.Add(Me.GenLabel2)
        Me.grpGewaesserschaden.Controls.Add(Me.GenLabelEUR2)
        Me.grpGewaesserschaden.Controls.Add(Me.chkRisiko021000)
        Me.grpGewaesserschaden.Controls.Add(Me.PictureBox1)
        Me.grpGewaesserschaden.Label = "Gewässerschadenhaftpflichtversicherung"
        Me.grpGewaesserschaden.Location = New System.Drawing.Point(0, 8197)
        Me.grpGewaesserschaden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGewaesserschaden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGewaesserschaden.Margin = New System.Windows.Forms.Padding(5)
        Me.grpGewaesserschaden.Name = "grpGewaesserschaden"
        Me.grpGewaesserschaden.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGewaesserschaden.Size = New System.Drawing.Size(944, 172)
        Me.grpGewaesserschaden.TabIndex = 5
        '
        'cmdAddRisiko021000
        '
        Me.cmdAddRisiko021000.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddRisiko021000.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdAddRisiko021000.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddRisiko021000.Appearance.Options.UseBackColor = True
        Me.cmdAddRisiko021000.Appearance.Options.UseFont = True
        Me.cmdAddRisiko021000.Appearance.Options.UseForeColor = True
        Me.cmdAddRisiko021000.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddRisiko021000.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAddRisiko021000.Enabled = False
        Me.cmdAddRisiko021000.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdAddRisiko021000.Location = New System.Drawing.Point(493, 134)
        Me.cmdAddRisiko021000.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddRisiko021000.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddRisiko021000.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdAddRisiko021000.Name = "cmdAddRisiko021000"
        Me.cmdAddRisiko021000.Size = New System.Drawing.Size(133, 20)
        Me.cmdAddRisiko021000.TabIndex = 42
        Me.cmdAddRisiko021000.Text = "Anlage hinzufügen"
        '
        'objDetailRisiko021000
        '
        Me.objDetailRisiko021000.AllowDelete = True
        Me.objDetailRisiko021000.AllowEdit = False
        Me.objDetailRisiko021000.AutoSize = True
        Me.objDetailRisiko021000.BackColor = System.Drawing.Color.Transparent
        Me.objDetailRisiko021000.Enabled = False
        Me.objDetailRisiko021000.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objDetailRisiko021000.LfdNummer = 1
        Me.objDetailRisiko021000.Location = New System.Drawing.Point(37, 63)
        Me.objDetailRisiko021000.ManuellerBS = False
        Me.objDetailRisiko021000.Name = "objDetailRisiko021000"
        Me.objDetailRisiko021000.RisikoZuschlagSatz = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objDetailRisiko021000.ShowCaptionLine = True
        Me.objDetailRisiko021000.ShowDataRow = True
        Me.objDetailRisiko021000.Size = New System.Drawing.Size(855, 63)
        Me.objDetailRisiko021000.SonderNachlassSatz = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objDetailRisiko021000.TabIndex = 41
        Me.objDetailRisiko021000.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        '
        'curBeitragRisiko021000
        '
        Me.curBeitragRisiko021000.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragRisiko021000.EditValue = ""
        Me.curBeitragRisiko021000.Fehlermeldung = Nothing
        Me.curBeitragRisiko021000.HideValueByDisabling = False
        Me.curBeitragRisiko021000.IsError = False
        Me.curBeitragRisiko021000.IsPflichtfeld = False
        Me.curBeitragRisiko021000.IsReadOnly = True
        Me.curBeitragRisiko021000.KillValueByDisabling = True
        Me.curBeitragRisiko021000.Location = New System.Drawing.Point(812, 32)
        Me.curBeitragRisiko021000.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitragRisiko021000.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragRisiko021000.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragRisiko021000.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragRisiko021000.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragRisiko021000.Name = "curBeitragRisiko021000"
        Me.curBeitragRisiko021000.NullByDisabled = True
        Me.curBeitragRisiko021000.NumericFormat = "n2"
        Me.curBeitragRisiko021000.Precision = 2
        Me.curBeitragRisiko021000.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragRisiko021000.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko021000.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko021000.Properties.Appearance.Options.UseFont = True
        Me.curBeitragRisiko021000.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragRisiko021000.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragRisiko021000.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBeitragRisiko021000.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragRisiko021000.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko021000.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko021000.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragRisiko021000.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragRisiko021000.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragRisiko021000.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragRisiko021000.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragRisiko021000.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko021000.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko021000.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragRisiko021000.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragRisiko021000.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragRisiko021000.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko021000.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko021000.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragRisiko021000.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragRisiko021000.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragRisiko021000.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragRisiko021000.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragRisiko021000.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragRisiko021000.Properties.AutoHeight = False
        Me.curBeitragRisiko021000.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitragRisiko021000.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragRisiko021000.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragRisiko021000.Properties.ReadOnly = True
        Me.curBeitragRisiko021000.Round1000 = False
        Me.curBeitragRisiko021000.ShowErrorMsg = True
        Me.curBeitragRisiko021000.ShowZeroValue = False
        Me.curBeitragRisiko021000.Size = New System.Drawing.Size(80, 25)
        Me.curBeitragRisiko021000.TabIndex = 39
        Me.curBeitragRisiko021000.TabStop = False
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel2.Location = New System.Drawing.Point(677, 36)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(10, 8, 0, 8)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(125, 16)
        Me.GenLabel2.TabIndex = 38
        Me.GenLabel2.Text = "Jahresnettobeitrag"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR2.Location = New System.Drawing.Point(896, 36)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR2.TabIndex = 40
        Me.GenLabelEUR2.Text = "€"
        '
        'chkRisiko021000
        '
        Me.chkRisiko021000.Fehlermeldung = Nothing
        Me.chkRisiko021000.IsError = False
        Me.chkRisiko021000.IsPflichtfeld = False
        Me.chkRisiko021000.KillCheckByDisabling = False
        Me.chkRisiko021000.Location = New System.Drawing.Point(17, 33)
        Me.chkRisiko021000.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkRisiko021000.Name = "chkRisiko021000"
        Me.chkRisiko021000.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkRisiko021000.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko021000.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    End Sub

End Class

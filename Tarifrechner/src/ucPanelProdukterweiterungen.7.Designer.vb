Partial Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPanelProdukterweiterungen))
        Me.chkLWEinschluss.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWEinschluss.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkLWEinschluss.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkLWEinschluss.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkLWEinschluss.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkLWEinschluss.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWEinschluss.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWEinschluss.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkLWEinschluss.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkLWEinschluss.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkLWEinschluss.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkLWEinschluss.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWEinschluss.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWEinschluss.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkLWEinschluss.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkLWEinschluss.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkLWEinschluss.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkLWEinschluss.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWEinschluss.Properties.AutoWidth = True
        Me.chkLWEinschluss.Properties.Caption = ""
        Me.chkLWEinschluss.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkLWEinschluss.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkLWEinschluss.Size = New System.Drawing.Size(23, 19)
        Me.chkLWEinschluss.TabIndex = 0
        '
        'infoHauptwagnis2
        '
        Me.infoHauptwagnis2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoHauptwagnis2.Image = CType(resources.GetObject("infoHauptwagnis2.Image"), System.Drawing.Image)
        Me.infoHauptwagnis2.Location = New System.Drawing.Point(923, 18)
        Me.infoHauptwagnis2.Margin = New System.Windows.Forms.Padding(0)
        Me.infoHauptwagnis2.Name = "infoHauptwagnis2"
        Me.infoHauptwagnis2.Size = New System.Drawing.Size(14, 14)
        Me.infoHauptwagnis2.TabIndex = 14
        Me.infoHauptwagnis2.TabStop = False
        Me.infoHauptwagnis2.Visible = False
        '
        'chkLWAusschlussGewahrsamsschaeden
        '
        Me.chkLWAusschlussGewahrsamsschaeden.Fehlermeldung = Nothing
        Me.chkLWAusschlussGewahrsamsschaeden.IsError = False
        Me.chkLWAusschlussGewahrsamsschaeden.IsPflichtfeld = False
        Me.chkLWAusschlussGewahrsamsschaeden.KillCheckByDisabling = False
        Me.chkLWAusschlussGewahrsamsschaeden.Location = New System.Drawing.Point(15, 73)
        Me.chkLWAusschlussGewahrsamsschaeden.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkLWAusschlussGewahrsamsschaeden.Name = "chkLWAusschlussGewahrsamsschaeden"
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.Appearance.Options.UseBackColor = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.Appearance.Options.UseFont = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.Appearance.Options.UseForeColor = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.Appearance.Options.UseTextOptions = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.Caption = "Ausschluss von Gewahrsamsschäden" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkLWAusschlussGewahrsamsschaeden.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkLWAusschlussGewahrsamsschaeden.Size = New System.Drawing.Size(520, 19)
        Me.chkLWAusschlussGewahrsamsschaeden.TabIndex = 5
        '
        'chkLWAusschlussFlurschaeden
        '
        Me.chkLWAusschlussFlurschaeden.Fehlermeldung = Nothing
        Me.chkLWAusschlussFlurschaeden.IsError = False
        Me.chkLWAusschlussFlurschaeden.IsPflichtfeld = False
        Me.chkLWAusschlussFlurschaeden.KillCheckByDisabling = False
        Me.chkLWAusschlussFlurschaeden.Location = New System.Drawing.Point(15, 105)
        Me.chkLWAusschlussFlurschaeden.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkLWAusschlussFlurschaeden.Name = "chkLWAusschlussFlurschaeden"
        Me.chkLWAusschlussFlurschaeden.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkLWAusschlussFlurschaeden.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWAusschlussFlurschaeden.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkLWAusschlussFlurschaeden.Properties.Appearance.Options.UseBackColor = True
        Me.chkLWAusschlussFlurschaeden.Properties.Appearance.Options.UseFont = True
        Me.chkLWAusschlussFlurschaeden.Properties.Appearance.Options.UseForeColor = True
        Me.chkLWAusschlussFlurschaeden.Properties.Appearance.Options.UseTextOptions = True
        Me.chkLWAusschlussFlurschaeden.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkLWAusschlussFlurschaeden.Properties.AutoWidth = True
        Me.chkLWAusschlussFlurschaeden.Properties.Caption = "Ausschluss von Flurschäden anlässlich des Weidebetriebes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkLWAusschlussFlurschaeden.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkLWAusschlussFlurschaeden.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkLWAusschlussFlurschaeden.Size = New System.Drawing.Size(395, 19)
        Me.chkLWAusschlussFlurschaeden.TabIndex = 6
        '
        'risiko300700
        '
        Me.risiko300700.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko300700.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko300700.EditableBeitragssatz = False
        Me.risiko300700.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko300700.Infotext = ""
        Me.risiko300700.LabelBS = "Beitragssatz"
        Me.risiko300700.LabelMenge = "Menge"
        Me.risiko300700.LabelRisiko = "Zeile 1"
        Me.risiko300700.Location = New System.Drawing.Point(15, 134)
        Me.risiko300700.ManuellerBS = False
        Me.risiko300700.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko300700.Name = "risiko300700"
        Me.risiko300700.ShowBeitrag = True
        Me.risiko300700.ShowControl = False
        Me.risiko300700.ShowInfo = True
        Me.risiko300700.ShowMenge = True
        Me.risiko300700.ShowMindestbeitrag = False
        Me.risiko300700.Size = New System.Drawing.Size(928, 88)
        Me.risiko300700.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko300700.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko300700.SuffixMenge = " "
        Me.risiko300700.TabIndex = 7
        Me.risiko300700.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko300700.Wagnis = Nothing
        '
        'risiko302606
        '
        Me.risiko302606.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko302606.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302606.EditableBeitragssatz = False
        Me.risiko302606.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko302606.Infotext = ""
        Me.risiko302606.LabelBS = "Beitragssatz"
        Me.risiko302606.LabelMenge = "Menge"
        Me.risiko302606.LabelRisiko = "Zeile 1"
        Me.risiko302606.Location = New System.Drawing.Point(15, 222)
        Me.risiko302606.ManuellerBS = False
        Me.risiko302606.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302606.Name = "risiko302606"
        Me.risiko302606.ShowBeitrag = True
        Me.risiko302606.ShowControl = False
        Me.risiko302606.ShowInfo = True
        Me.risiko302606.ShowMenge = True
        Me.risiko302606.ShowMindestbeitrag = False
        Me.risiko302606.Size = New System.Drawing.Size(928, 88)
        Me.risiko302606.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko302606.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko302606.SuffixMenge = " "
        Me.risiko302606.TabIndex = 8
        Me.risiko302606.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko302606.Wagnis = Nothing
        '
        'risiko302602
        '
        Me.risiko302602.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko302602.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302602.EditableBeitragssatz = False
        Me.risiko302602.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko302602.Infotext = ""
        Me.risiko302602.LabelBS = "Beitragssatz"
        Me.risiko302602.LabelMenge = "Menge"
        Me.risiko302602.LabelRisiko = "Zeile 1"
        Me.risiko302602.Location = New System.Drawing.Point(15, 310)
        Me.risiko302602.ManuellerBS = False
        Me.risiko302602.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302602.Name = "risiko302602"
        Me.risiko302602.ShowBeitrag = True
        Me.risiko302602.ShowControl = False
        Me.risiko302602.ShowInfo = True
        Me.risiko302602.ShowMenge = True
        Me.risiko302602.ShowMindestbeitrag = False
        Me.risiko302602.Size = New System.Drawing.Size(928, 88)
        Me.risiko302602.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko302602.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko302602.SuffixMenge = " "
        Me.risiko302602.TabIndex = 9
        Me.risiko302602.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko302602.Wagnis = Nothing
        '
        'risiko302603
        '
        Me.risiko302603.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko302603.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302603.EditableBeitragssatz = False
        Me.risiko302603.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko302603.Infotext = ""
        Me.risiko302603.LabelBS = "Beitragssatz"
        Me.risiko302603.LabelMenge = "Menge"
        Me.risiko302603.LabelRisiko = "Zeile 1"
        Me.risiko302603.Location = New System.Drawing.Point(15, 398)
        Me.risiko302603.ManuellerBS = False
        Me.risiko302603.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302603.Name = "risiko302603"
        Me.risiko302603.ShowBeitrag = True
        Me.risiko302603.ShowControl = False
        Me.risiko302603.ShowInfo = True
        Me.risiko302603.ShowMenge = True
        Me.risiko302603.ShowMindestbeitrag = False
        Me.risiko302603.Size = New System.Drawing.Size(928, 88)
        Me.risiko302603.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko302603.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko302603.SuffixMenge = " "
        Me.risiko302603.TabIndex = 10
        Me.risiko302603.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko302603.Wagnis = Nothing
        '
        'risiko302801
        '
        Me.risiko302801.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko302801.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302801.EditableBeitragssatz = False
        Me.risiko302801.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko302801.Infotext = ""
        Me.risiko302801.LabelBS = "Beitragssatz"
        Me.risiko302801.LabelMenge = "Menge"
        Me.risiko302801.LabelRisiko = "Zeile 1"
        Me.risiko302801.Location = New System.Drawing.Point(15, 486)
        Me.risiko302801.ManuellerBS = False
        Me.risiko302801.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302801.Name = "risiko302801"
        Me.risiko302801.ShowBeitrag = True
        Me.risiko302801.ShowControl = False
        Me.risiko302801.ShowInfo = True
        Me.risiko302801.ShowMenge = True
        Me.risiko302801.ShowMindestbeitrag = False
        Me.risiko302801.Size = New System.Drawing.Size(928, 88)
        Me.risiko302801.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko302801.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko302801.SuffixMenge = " "
        Me.risiko302801.TabIndex = 11
        Me.risiko302801.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko302801.Wagnis = Nothing
        '
        'risiko302604
        '
        Me.risiko302604.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko302604.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302604.EditableBeitragssatz = False
        Me.risiko302604.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko302604.Infotext = ""
        Me.risiko302604.LabelBS = "Beitragssatz"
        Me.risiko302604.LabelMenge = "Menge"
        Me.risiko302604.LabelRisiko = "Zeile 1"
        Me.risiko302604.Location = New System.Drawing.Point(15, 574)
        Me.risiko302604.ManuellerBS = False
        Me.risiko302604.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302604.Name = "risiko302604"
        Me.risiko302604.ShowBeitrag = True
        Me.risiko302604.ShowControl = False
        Me.risiko302604.ShowInfo = True
        Me.risiko302604.ShowMenge = True
        Me.risiko302604.ShowMindestbeitrag = False
        Me.risiko302604.Size = New System.Drawing.Size(928, 88)
        Me.risiko302604.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko302604.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko302604.SuffixMenge = " "
        Me.risiko302604.TabIndex = 12
        Me.risiko302604.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko302604.Wagnis = Nothing
        '
        'risiko302605
        '
        Me.risiko302605.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko302605.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302605.EditableBeitragssatz = False
        Me.risiko302605.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko302605.Infotext = ""
        Me.risiko302605.LabelBS = "Beitragssatz"
        Me.risiko302605.LabelMenge = "Menge"
        Me.risiko302605.LabelRisiko = "Zeile 1"
        Me.risiko302605.Location = New System.Drawing.Point(15, 662)
        Me.risiko302605.ManuellerBS = False
        Me.risiko302605.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko302605.Name = "risiko302605"
        Me.risiko302605.ShowBeitrag = True
        Me.risiko302605.ShowControl = False
        Me.risiko302605.ShowInfo = True
        Me.risiko302605.ShowMenge = True
        Me.risiko302605.ShowMindestbeitrag = False
        Me.risiko302605.Size = New System.Drawing.Size(928, 88)
        Me.risiko302605.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko302605.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko302605.SuffixMenge = " "
        Me.risiko302605.TabIndex = 13
        Me.risiko302605.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko302605.Wagnis = Nothing
        '
        'risiko461300
        '
        Me.risiko461300.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko461300.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko461300.EditableBeitragssatz = False
        Me.risiko461300.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko461300.Infotext = ""
        Me.risiko461300.LabelBS = "Beitragssatz"
        Me.risiko461300.LabelMenge = "Menge"
        Me.risiko461300.LabelRisiko = "Zeile 1"
        Me.risiko461300.Location = New System.Drawing.Point(15, 750)
        Me.risiko461300.ManuellerBS = False
        Me.risiko461300.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko461300.Name = "risiko461300"
        Me.risiko461300.ShowBeitrag = True
        Me.risiko461300.ShowControl = False
        Me.risiko461300.ShowInfo = True
        Me.risiko461300.ShowMenge = True
        Me.risiko461300.ShowMindestbeitrag = False
        Me.risiko461300.Size = New System.Drawing.Size(928, 88)
        Me.risiko461300.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko461300.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko461300.SuffixMenge = " "
        Me.risiko461300.TabIndex = 14
        Me.risiko461300.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko461300.Wagnis = Nothing
        '
        'risiko235800
        '
        Me.risiko235800.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko235800.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko235800.EditableBeitragssatz = False
        Me.risiko235800.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko235800.Infotext = ""
        Me.risiko235800.LabelBS = "Beitragssatz"
        Me.risiko235800.LabelMenge = "Menge"
        Me.risiko235800.LabelRisiko = "Zeile 1"
        Me.risiko235800.Location = New System.Drawing.Point(15, 838)
        Me.risiko235800.ManuellerBS = False
        Me.risiko235800.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko235800.Name = "risiko235800"
        Me.risiko235800.ShowBeitrag = True
        Me.risiko235800.ShowControl = False
        Me.risiko235800.ShowInfo = True
        Me.risiko235800.ShowMenge = True
        Me.risiko235800.ShowMindestbeitrag = False
        Me.risiko235800.Size = New System.Drawing.Size(928, 88)
        Me.risiko235800.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko235800.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko235800.SuffixMenge = " "
        Me.risiko235800.TabIndex = 15
        Me.risiko235800.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko235800.Wagnis = Nothing
        '
        'risiko238701
        '
        Me.risiko238701.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko238701.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko238701.EditableBeitragssatz = False
        Me.risiko238701.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko238701.Infotext = ""
        Me.risiko238701.LabelBS = "Beitragssatz"
        Me.risiko238701.LabelMenge = "Menge"
        Me.risiko238701.LabelRisiko = "Zeile 1"
        Me.risiko238701.Location = New System.Drawing.Point(15, 926)
        Me.risiko238701.ManuellerBS = False
        Me.risiko238701.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko238701.Name = "risiko238701"
        Me.risiko238701.ShowBeitrag = True
        Me.risiko238701.ShowControl = False
        Me.risiko238701.ShowInfo = True
        Me.risiko238701.ShowMenge = True
        Me.risiko238701.ShowMindestbeitrag = False
        Me.risiko238701.Size = New System.Drawing.Size(928, 88)
        Me.risiko238701.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko238701.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko238701.SuffixMenge = " "
        Me.risiko238701.TabIndex = 16
        Me.risiko238701.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko238701.Wagnis = Nothing
        '
        'risiko240200
        '
        Me.risiko240200.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko240200.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko240200.EditableBeitragssatz = False
        Me.risiko240200.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko240200.Infotext = ""
        Me.risiko240200.LabelBS = "Beitragssatz"
        Me.risiko240200.LabelMenge = "Menge"
        Me.risiko240200.LabelRisiko = "Zeile 1"
        Me.risiko240200.Location = New System.Drawing.Point(15, 1014)
        Me.risiko240200.ManuellerBS = False
        Me.risiko240200.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko240200.Name = "risiko240200"
        Me.risiko240200.ShowBeitrag = True
        Me.risiko240200.ShowControl = False
        Me.risiko240200.ShowInfo = True
        Me.risiko240200.ShowMenge = True
        Me.risiko240200.ShowMindestbeitrag = False
        Me.risiko240200.Size = New System.Drawing.Size(928, 88)
        Me.risiko240200.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko240200.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko240200.SuffixMenge = " "
        Me.risiko240200.TabIndex = 17
        Me.risiko240200.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko240200.Wagnis = Nothing
        '
        'risiko240600
        '
        Me.risiko240600.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko240600.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko240600.EditableBeitragssatz = False
        Me.risiko240600.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko240600.Infotext = ""
        Me.risiko240600.LabelBS = "Beitragssatz"
        Me.risiko240600.LabelMenge = "Menge"
        Me.risiko240600.LabelRisiko = "Zeile 1"
        Me.risiko240600.Location = New System.Drawing.Point(15, 1102)
        Me.risiko240600.ManuellerBS = False
        Me.risiko240600.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko240600.Name = "risiko240600"
        Me.risiko240600.ShowBeitrag = True
        Me.risiko240600.ShowControl = False
        Me.risiko240600.ShowInfo = True
        Me.risiko240600.ShowMenge = True
        Me.risiko240600.ShowMindestbeitrag = False
        Me.risiko240600.Size = New System.Drawing.Size(928, 88)
        Me.risiko240600.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko240600.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko240600.SuffixMenge = " "
        Me.risiko240600.TabIndex = 18
        Me.risiko240600.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko240600.Wagnis = Nothing
        '
        'grpBHV08
        '
        Me.grpBHV08.AktivesPanel = True
        Me.grpBHV08.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV08.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV08.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV08.Appearance.Options.UseBackColor = True
        Me.grpBHV08.Appearance.Options.UseBorderColor = True
        Me.grpBHV08.Appearance.Options.UseFont = True
        Me.grpBHV08.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV08.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV08.AppearanceCaption.Options.UseFont = True
        Me.grpBHV08.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV08.Controls.Add(Me.risiko419200)
        Me.grpBHV08.Label = "Tanz- und Restaurationszelte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpBHV08.Location = New System.Drawing.Point(0, 1681)
        Me.grpBHV08.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV08.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV08.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV08.Name = "grpBHV08"
        Me.grpBHV08.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV08.Size = New System.Drawing.Size(944, 136)
        Me.grpBHV08.TabIndex = 0
        '
        'risiko419200
        '
        Me.risiko419200.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko419200.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko419200.EditableBeitragssatz = False
        Me.risiko419200.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko419200.Infotext = ""
        Me.risiko419200.LabelBS = "Beitragssatz"
        Me.risiko419200.LabelMenge = "Menge"
        Me.risiko419200.LabelRisiko = "Zeile 1"
        Me.risiko419200.Location = New System.Drawing.Point(15, 30)
        Me.risiko419200.ManuellerBS = False
        Me.risiko419200.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko419200.Name = "risiko419200"
        Me.risiko419200.ShowBeitrag = True
        Me.risiko419200.ShowControl = False
        Me.risiko419200.ShowInfo = True
        Me.risiko419200.ShowMenge = True
        Me.risiko419200.ShowMindestbeitrag = False
        Me.risiko419200.Size = New System.Drawing.Size(928, 88)
        Me.risiko419200.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko419200.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko419200.SuffixMenge = " "
        Me.risiko419200.TabIndex = 0
        Me.risiko419200.Tarif = Global.Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko419200.Wagnis = Nothing
        '
        'grpBHV07
        '
        Me.grpBHV07.AktivesPanel = True
        Me.grpBHV07.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV07.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV07.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV07.Appearance.Options.UseBackColor = True
        Me.grpBHV07.Appearance.Options.UseBorderColor = True
        Me.grpBHV07.Appearance.Options.UseFont = True
        Me.grpBHV07.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV07.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV07.AppearanceCaption.Options.UseFont = True
        Me.grpBHV07.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV07.Controls.Add(Me.info423200)
        Me.grpBHV07.Controls.Add(Me.curMB423200)
        Me.grpBHV07.Controls.Add(Me.lblMB423200Suffix)
        Me.grpBHV07.Controls.Add(Me.lblMB423200)
        Me.grpBHV07.Controls.Add(Me.curBS423200)
        Me.grpBHV07.Controls.Add(Me.intMenge423200)
        Me.grpBHV07.Controls.Add(Me.curBeitrag423200)
        Me.grpBHV07.Controls.Add(Me.lblBS423200Suffix)
        Me.grpBHV07.Controls.Add(Me.lblBS423200)
        Me.grpBHV07.Controls.Add(Me.lblBHVOpt07Beitrag)
        Me.grpBHV07.Controls.Add(Me.lblBHVOpt07BeitragSuffix)
        Me.grpBHV07.Controls.Add(Me.lblBHVOpt07Anzahl)
        Me.grpBHV07.Controls.Add(Me.lblVSU423200)
        Me.grpBHV07.Controls.Add(Me.cmbStaffel423200)
        Me.grpBHV07.Controls.Add(Me.chkRisiko423200)
        Me.grpBHV07.Label = "Verwahrungsrisiken in Restaurationsbetrieben"
        Me.grpBHV07.Location = New System.Drawing.Point(0, 1235)
        Me.grpBHV07.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV07.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV07.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV07.Name = "grpBHV07"
        Me.grpBHV07.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV07.Size = New System.Drawing.Size(944, 215)
        Me.grpBHV07.TabIndex = 0
        '
        'info423200
        '
        Me.info423200.Image = CType(resources.GetObject("info423200.Image"), System.Drawing.Image)
        Me.info423200.Location = New System.Drawing.Point(265, 35)
        Me.info423200.Margin = New System.Windows.Forms.Padding(0)
        Me.info423200.Name = "info423200"
        Me.info423200.Size = New System.Drawing.Size(14, 14)
        Me.info423200.TabIndex = 22
        Me.info423200.TabStop = False
        '
        'curMB423200
        '
        Me.curMB423200.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curMB423200.EditValue = ""
        Me.curMB423200.Fehlermeldung = Nothing
        Me.curMB423200.HideValueByDisabling = False
        Me.curMB423200.IsError = False
        Me.curMB423200.IsPflichtfeld = False
        Me.curMB423200.IsReadOnly = True
        Me.curMB423200.KillValueByDisabling = True
        Me.curMB423200.Location = New System.Drawing.Point(282, 143)
        Me.curMB423200.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curMB423200.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curMB423200.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curMB423200.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curMB423200.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curMB423200.Name = "curMB423200"
        Me.curMB423200.NullByDisabled = True
        Me.curMB423200.NumericFormat = "n2"
        Me.curMB423200.Precision = 2
        Me.curMB423200.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curMB423200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMB423200.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curMB423200.Properties.Appearance.Options.UseFont = True
        Me.curMB423200.Properties.Appearance.Options.UseForeColor = True
        Me.curMB423200.Properties.Appearance.Options.UseTextOptions = True
        Me.curMB423200.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curMB423200.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curMB423200.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMB423200.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curMB423200.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curMB423200.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curMB423200.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curMB423200.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curMB423200.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curMB423200.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMB423200.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curMB423200.Properties.AppearanceFocused.Options.UseFont = True
        Me.curMB423200.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curMB423200.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curMB423200.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMB423200.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curMB423200.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curMB423200.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curMB423200.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curMB423200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curMB423200.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curMB423200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curMB423200.Properties.AutoHeight = False
        Me.curMB423200.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curMB423200.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curMB423200.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curMB423200.Properties.ReadOnly = True
        Me.curMB423200.Round1000 = False
        Me.curMB423200.ShowErrorMsg = True
        Me.curMB423200.ShowZeroValue = False
        Me.curMB423200.Size = New System.Drawing.Size(80, 25)
        Me.curMB423200.TabIndex = 6
        Me.curMB423200.TabStop = False
        '
        'lblMB423200Suffix
        '
        Me.lblMB423200Suffix.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblMB423200Suffix.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblMB423200Suffix.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblMB423200Suffix.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblMB423200Suffix.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblMB423200Suffix.Location = New System.Drawing.Point(366, 148)
        Me.lblMB423200Suffix.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblMB423200Suffix.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMB423200Suffix.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.lblMB423200Suffix.Name = "lblMB423200Suffix"
        Me.lblMB423200Suffix.Size = New System.Drawing.Size(8, 16)
        Me.lblMB423200Suffix.TabIndex = 7
        Me.lblMB423200Suffix.Text = "€"
        '
        'lblMB423200
        '
        Me.lblMB423200.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblMB423200.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblMB423200.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblMB423200.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblMB423200.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMB423200.Location = New System.Drawing.Point(37, 147)
        Me.lblMB423200.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblMB423200.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMB423200.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblMB423200.Name = "lblMB423200"
        Me.lblMB423200.Size = New System.Drawing.Size(245, 16)
        Me.lblMB423200.TabIndex = 5
        Me.lblMB423200.Text = "Mindestbeitrag"
        '
        'curBS423200
        '
        Me.curBS423200.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBS423200.EditValue = ""
        Me.curBS423200.Fehlermeldung = Nothing
        Me.curBS423200.HideValueByDisabling = False
        Me.curBS423200.IsError = False
        Me.curBS423200.IsPflichtfeld = False
        Me.curBS423200.IsReadOnly = True
        Me.curBS423200.KillValueByDisabling = True
        Me.curBS423200.Location = New System.Drawing.Point(282, 175)
        Me.curBS423200.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBS423200.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBS423200.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBS423200.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBS423200.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBS423200.Name = "curBS423200"
        Me.curBS423200.NullByDisabled = True
        Me.curBS423200.NumericFormat = "n2"
    End Sub

End Class

Partial Public Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'risiko300200
        '
        Me.risiko300200.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko300200.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko300200.SuffixMenge = " "
        Me.risiko300200.TabIndex = 0
        Me.risiko300200.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko300200.Wagnis = Nothing
        '
        'grpBHV29_45
        '
        Me.grpBHV29_45.AktivesPanel = True
        Me.grpBHV29_45.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpBHV29_45.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpBHV29_45.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV29_45.Appearance.Options.UseBackColor = True
        Me.grpBHV29_45.Appearance.Options.UseBorderColor = True
        Me.grpBHV29_45.Appearance.Options.UseFont = True
        Me.grpBHV29_45.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV29_45.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpBHV29_45.AppearanceCaption.Options.UseFont = True
        Me.grpBHV29_45.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV29_45.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV29_45.Controls.Add(Me.risiko969000)
        Me.grpBHV29_45.Controls.Add(Me.risiko969400)
        Me.grpBHV29_45.Controls.Add(Me.risiko969500)
        Me.grpBHV29_45.Controls.Add(Me.risiko969200)
        Me.grpBHV29_45.Controls.Add(Me.risiko969600)
        Me.grpBHV29_45.Controls.Add(Me.risiko969700)
        Me.grpBHV29_45.Controls.Add(Me.risiko969800)
        Me.grpBHV29_45.Controls.Add(Me.risiko969900)
        Me.grpBHV29_45.Controls.Add(Me.risiko947400)
        Me.grpBHV29_45.Controls.Add(Me.risiko947500)
        Me.grpBHV29_45.Controls.Add(Me.risiko947600)
        Me.grpBHV29_45.Controls.Add(Me.risiko947700)
        Me.grpBHV29_45.Controls.Add(Me.risiko944800)
        Me.grpBHV29_45.Controls.Add(Me.risiko945000)
        Me.grpBHV29_45.Controls.Add(Me.risiko946300)
        Me.grpBHV29_45.Controls.Add(Me.risiko945400)
        Me.grpBHV29_45.Label = "Bootsverleih"
        Me.grpBHV29_45.Location = New System.Drawing.Point(0, 6533)
        Me.grpBHV29_45.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV29_45.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV29_45.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV29_45.Name = "grpBHV29_45"
        Me.grpBHV29_45.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV29_45.Size = New System.Drawing.Size(944, 1654)
        Me.grpBHV29_45.TabIndex = 0
        '
        'risiko969000
        '
        Me.risiko969000.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko969000.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969000.EditableBeitragssatz = False
        Me.risiko969000.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko969000.Infotext = ""
        Me.risiko969000.LabelBS = "Beitragssatz"
        Me.risiko969000.LabelMenge = "Menge"
        Me.risiko969000.LabelRisiko = "Zeile 1"
        Me.risiko969000.Location = New System.Drawing.Point(15, 30)
        Me.risiko969000.ManuellerBS = False
        Me.risiko969000.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969000.Name = "risiko969000"
        Me.risiko969000.ShowBeitrag = True
        Me.risiko969000.ShowControl = False
        Me.risiko969000.ShowInfo = True
        Me.risiko969000.ShowMenge = True
        Me.risiko969000.ShowMindestbeitrag = False
        Me.risiko969000.Size = New System.Drawing.Size(928, 88)
        Me.risiko969000.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko969000.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko969000.SuffixMenge = " "
        Me.risiko969000.TabIndex = 1
        Me.risiko969000.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko969000.Wagnis = Nothing
        '
        'risiko969400
        '
        Me.risiko969400.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko969400.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969400.EditableBeitragssatz = False
        Me.risiko969400.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko969400.Infotext = ""
        Me.risiko969400.LabelBS = "Beitragssatz"
        Me.risiko969400.LabelMenge = "Menge"
        Me.risiko969400.LabelRisiko = "Zeile 1"
        Me.risiko969400.Location = New System.Drawing.Point(15, 123)
        Me.risiko969400.ManuellerBS = False
        Me.risiko969400.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969400.Name = "risiko969400"
        Me.risiko969400.ShowBeitrag = True
        Me.risiko969400.ShowControl = False
        Me.risiko969400.ShowInfo = True
        Me.risiko969400.ShowMenge = True
        Me.risiko969400.ShowMindestbeitrag = False
        Me.risiko969400.Size = New System.Drawing.Size(928, 88)
        Me.risiko969400.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko969400.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko969400.SuffixMenge = " "
        Me.risiko969400.TabIndex = 2
        Me.risiko969400.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko969400.Wagnis = Nothing
        '
        'risiko969500
        '
        Me.risiko969500.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko969500.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969500.EditableBeitragssatz = False
        Me.risiko969500.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko969500.Infotext = ""
        Me.risiko969500.LabelBS = "Beitragssatz"
        Me.risiko969500.LabelMenge = "Menge"
        Me.risiko969500.LabelRisiko = "Zeile 1"
        Me.risiko969500.Location = New System.Drawing.Point(15, 216)
        Me.risiko969500.ManuellerBS = False
        Me.risiko969500.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969500.Name = "risiko969500"
        Me.risiko969500.ShowBeitrag = True
        Me.risiko969500.ShowControl = False
        Me.risiko969500.ShowInfo = True
        Me.risiko969500.ShowMenge = True
        Me.risiko969500.ShowMindestbeitrag = False
        Me.risiko969500.Size = New System.Drawing.Size(928, 88)
        Me.risiko969500.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko969500.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko969500.SuffixMenge = " "
        Me.risiko969500.TabIndex = 3
        Me.risiko969500.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko969500.Wagnis = Nothing
        '
        'risiko969200
        '
        Me.risiko969200.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko969200.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969200.EditableBeitragssatz = False
        Me.risiko969200.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko969200.Infotext = ""
        Me.risiko969200.LabelBS = "Beitragssatz"
        Me.risiko969200.LabelMenge = "Menge"
        Me.risiko969200.LabelRisiko = "Zeile 1"
        Me.risiko969200.Location = New System.Drawing.Point(15, 309)
        Me.risiko969200.ManuellerBS = False
        Me.risiko969200.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969200.Name = "risiko969200"
        Me.risiko969200.ShowBeitrag = True
        Me.risiko969200.ShowControl = False
        Me.risiko969200.ShowInfo = True
        Me.risiko969200.ShowMenge = True
        Me.risiko969200.ShowMindestbeitrag = False
        Me.risiko969200.Size = New System.Drawing.Size(928, 88)
        Me.risiko969200.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko969200.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko969200.SuffixMenge = " "
        Me.risiko969200.TabIndex = 4
        Me.risiko969200.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko969200.Wagnis = Nothing
        '
        'risiko969600
        '
        Me.risiko969600.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko969600.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969600.EditableBeitragssatz = False
        Me.risiko969600.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko969600.Infotext = ""
        Me.risiko969600.LabelBS = "Beitragssatz"
        Me.risiko969600.LabelMenge = "Menge"
        Me.risiko969600.LabelRisiko = "Zeile 1"
        Me.risiko969600.Location = New System.Drawing.Point(15, 402)
        Me.risiko969600.ManuellerBS = False
        Me.risiko969600.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969600.Name = "risiko969600"
        Me.risiko969600.ShowBeitrag = True
        Me.risiko969600.ShowControl = False
        Me.risiko969600.ShowInfo = True
        Me.risiko969600.ShowMenge = True
        Me.risiko969600.ShowMindestbeitrag = False
        Me.risiko969600.Size = New System.Drawing.Size(928, 88)
        Me.risiko969600.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko969600.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko969600.SuffixMenge = " "
        Me.risiko969600.TabIndex = 5
        Me.risiko969600.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko969600.Wagnis = Nothing
        '
        'risiko969700
        '
        Me.risiko969700.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko969700.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969700.EditableBeitragssatz = False
        Me.risiko969700.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko969700.Infotext = ""
        Me.risiko969700.LabelBS = "Beitragssatz"
        Me.risiko969700.LabelMenge = "Menge"
        Me.risiko969700.LabelRisiko = "Zeile 1"
        Me.risiko969700.Location = New System.Drawing.Point(15, 495)
        Me.risiko969700.ManuellerBS = False
        Me.risiko969700.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969700.Name = "risiko969700"
        Me.risiko969700.ShowBeitrag = True
        Me.risiko969700.ShowControl = False
        Me.risiko969700.ShowInfo = True
        Me.risiko969700.ShowMenge = True
        Me.risiko969700.ShowMindestbeitrag = False
        Me.risiko969700.Size = New System.Drawing.Size(928, 88)
        Me.risiko969700.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko969700.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko969700.SuffixMenge = " "
        Me.risiko969700.TabIndex = 6
        Me.risiko969700.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko969700.Wagnis = Nothing
        '
        'risiko969800
        '
        Me.risiko969800.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko969800.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969800.EditableBeitragssatz = False
        Me.risiko969800.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko969800.Infotext = ""
        Me.risiko969800.LabelBS = "Beitragssatz"
        Me.risiko969800.LabelMenge = "Menge"
        Me.risiko969800.LabelRisiko = "Zeile 1"
        Me.risiko969800.Location = New System.Drawing.Point(15, 588)
        Me.risiko969800.ManuellerBS = False
        Me.risiko969800.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969800.Name = "risiko969800"
        Me.risiko969800.ShowBeitrag = True
        Me.risiko969800.ShowControl = False
        Me.risiko969800.ShowInfo = True
        Me.risiko969800.ShowMenge = True
        Me.risiko969800.ShowMindestbeitrag = False
        Me.risiko969800.Size = New System.Drawing.Size(928, 88)
        Me.risiko969800.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko969800.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko969800.SuffixMenge = " "
        Me.risiko969800.TabIndex = 7
        Me.risiko969800.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko969800.Wagnis = Nothing
        '
        'risiko969900
        '
        Me.risiko969900.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko969900.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969900.EditableBeitragssatz = False
        Me.risiko969900.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko969900.Infotext = ""
        Me.risiko969900.LabelBS = "Beitragssatz"
        Me.risiko969900.LabelMenge = "Menge"
        Me.risiko969900.LabelRisiko = "Zeile 1"
        Me.risiko969900.Location = New System.Drawing.Point(15, 681)
        Me.risiko969900.ManuellerBS = False
        Me.risiko969900.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko969900.Name = "risiko969900"
        Me.risiko969900.ShowBeitrag = True
        Me.risiko969900.ShowControl = False
        Me.risiko969900.ShowInfo = True
        Me.risiko969900.ShowMenge = True
        Me.risiko969900.ShowMindestbeitrag = False
        Me.risiko969900.Size = New System.Drawing.Size(928, 88)
        Me.risiko969900.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko969900.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko969900.SuffixMenge = " "
        Me.risiko969900.TabIndex = 8
        Me.risiko969900.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko969900.Wagnis = Nothing
        '
        'risiko947400
        '
        Me.risiko947400.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko947400.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko947400.EditableBeitragssatz = False
        Me.risiko947400.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko947400.Infotext = ""
        Me.risiko947400.LabelBS = "Beitragssatz"
        Me.risiko947400.LabelMenge = "Menge"
        Me.risiko947400.LabelRisiko = "Zeile 1"
        Me.risiko947400.Location = New System.Drawing.Point(15, 774)
        Me.risiko947400.ManuellerBS = False
        Me.risiko947400.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko947400.Name = "risiko947400"
        Me.risiko947400.ShowBeitrag = True
        Me.risiko947400.ShowControl = False
        Me.risiko947400.ShowInfo = True
        Me.risiko947400.ShowMenge = True
        Me.risiko947400.ShowMindestbeitrag = False
        Me.risiko947400.Size = New System.Drawing.Size(928, 88)
        Me.risiko947400.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko947400.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko947400.SuffixMenge = " "
        Me.risiko947400.TabIndex = 9
        Me.risiko947400.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko947400.Wagnis = Nothing
        '
        'risiko947500
        '
        Me.risiko947500.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko947500.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko947500.EditableBeitragssatz = False
        Me.risiko947500.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko947500.Infotext = ""
        Me.risiko947500.LabelBS = "Beitragssatz"
        Me.risiko947500.LabelMenge = "Menge"
        Me.risiko947500.LabelRisiko = "Zeile 1"
        Me.risiko947500.Location = New System.Drawing.Point(15, 867)
        Me.risiko947500.ManuellerBS = False
        Me.risiko947500.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko947500.Name = "risiko947500"
        Me.risiko947500.ShowBeitrag = True
        Me.risiko947500.ShowControl = False
        Me.risiko947500.ShowInfo = True
        Me.risiko947500.ShowMenge = True
        Me.risiko947500.ShowMindestbeitrag = False
        Me.risiko947500.Size = New System.Drawing.Size(928, 88)
        Me.risiko947500.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko947500.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko947500.SuffixMenge = " "
        Me.risiko947500.TabIndex = 10
        Me.risiko947500.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko947500.Wagnis = Nothing
        '
        'risiko947600
        '
        Me.risiko947600.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko947600.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko947600.EditableBeitragssatz = False
        Me.risiko947600.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko947600.Infotext = ""
        Me.risiko947600.LabelBS = "Beitragssatz"
        Me.risiko947600.LabelMenge = "Menge"
        Me.risiko947600.LabelRisiko = "Zeile 1"
        Me.risiko947600.Location = New System.Drawing.Point(15, 960)
        Me.risiko947600.ManuellerBS = False
        Me.risiko947600.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko947600.Name = "risiko947600"
        Me.risiko947600.ShowBeitrag = True
        Me.risiko947600.ShowControl = False
        Me.risiko947600.ShowInfo = True
        Me.risiko947600.ShowMenge = True
        Me.risiko947600.ShowMindestbeitrag = False
        Me.risiko947600.Size = New System.Drawing.Size(928, 88)
        Me.risiko947600.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko947600.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko947600.SuffixMenge = " "
        Me.risiko947600.TabIndex = 11
        Me.risiko947600.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko947600.Wagnis = Nothing
        '
        'risiko947700
        '
        Me.risiko947700.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko947700.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko947700.EditableBeitragssatz = False
        Me.risiko947700.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko947700.Infotext = ""
        Me.risiko947700.LabelBS = "Beitragssatz"
        Me.risiko947700.LabelMenge = "Menge"
        Me.risiko947700.LabelRisiko = "Zeile 1"
        Me.risiko947700.Location = New System.Drawing.Point(15, 1053)
        Me.risiko947700.ManuellerBS = False
        Me.risiko947700.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko947700.Name = "risiko947700"
        Me.risiko947700.ShowBeitrag = True
        Me.risiko947700.ShowControl = False
        Me.risiko947700.ShowInfo = True
        Me.risiko947700.ShowMenge = True
        Me.risiko947700.ShowMindestbeitrag = False
        Me.risiko947700.Size = New System.Drawing.Size(928, 88)
        Me.risiko947700.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko947700.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko947700.SuffixMenge = " "
        Me.risiko947700.TabIndex = 12
        Me.risiko947700.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko947700.Wagnis = Nothing
        '
        'risiko944800
        '
        Me.risiko944800.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko944800.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko944800.EditableBeitragssatz = False
        Me.risiko944800.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko944800.Infotext = ""
        Me.risiko944800.LabelBS = "Beitragssatz"
        Me.risiko944800.LabelMenge = "Menge"
        Me.risiko944800.LabelRisiko = "Zeile 1"
        Me.risiko944800.Location = New System.Drawing.Point(15, 1146)
        Me.risiko944800.ManuellerBS = False
        Me.risiko944800.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko944800.Name = "risiko944800"
        Me.risiko944800.ShowBeitrag = True
        Me.risiko944800.ShowControl = False
        Me.risiko944800.ShowInfo = True
        Me.risiko944800.ShowMenge = True
        Me.risiko944800.ShowMindestbeitrag = False
        Me.risiko944800.Size = New System.Drawing.Size(928, 88)
        Me.risiko944800.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko944800.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko944800.SuffixMenge = " "
        Me.risiko944800.TabIndex = 13
        Me.risiko944800.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko944800.Wagnis = Nothing
        '
        'risiko945000
        '
        Me.risiko945000.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko945000.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko945000.EditableBeitragssatz = False
        Me.risiko945000.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko945000.Infotext = ""
        Me.risiko945000.LabelBS = "Beitragssatz"
        Me.risiko945000.LabelMenge = "Menge"
        Me.risiko945000.LabelRisiko = "Zeile 1"
        Me.risiko945000.Location = New System.Drawing.Point(15, 1239)
        Me.risiko945000.ManuellerBS = False
        Me.risiko945000.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko945000.Name = "risiko945000"
        Me.risiko945000.ShowBeitrag = True
        Me.risiko945000.ShowControl = False
        Me.risiko945000.ShowInfo = True
        Me.risiko945000.ShowMenge = True
        Me.risiko945000.ShowMindestbeitrag = False
        Me.risiko945000.Size = New System.Drawing.Size(928, 88)
        Me.risiko945000.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko945000.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko945000.SuffixMenge = " "
        Me.risiko945000.TabIndex = 14
        Me.risiko945000.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko945000.Wagnis = Nothing
        '
        'risiko946300
        '
        Me.risiko946300.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko946300.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko946300.EditableBeitragssatz = False
        Me.risiko946300.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko946300.Infotext = ""
        Me.risiko946300.LabelBS = "Beitragssatz"
        Me.risiko946300.LabelMenge = "Menge"
        Me.risiko946300.LabelRisiko = "Zeile 1"
        Me.risiko946300.Location = New System.Drawing.Point(15, 1332)
        Me.risiko946300.ManuellerBS = False
        Me.risiko946300.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko946300.Name = "risiko946300"
        Me.risiko946300.ShowBeitrag = True
        Me.risiko946300.ShowControl = False
        Me.risiko946300.ShowInfo = True
        Me.risiko946300.ShowMenge = True
        Me.risiko946300.ShowMindestbeitrag = False
        Me.risiko946300.Size = New System.Drawing.Size(928, 88)
        Me.risiko946300.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko946300.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko946300.SuffixMenge = " "
        Me.risiko946300.TabIndex = 15
        Me.risiko946300.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko946300.Wagnis = Nothing
        '
        'risiko945400
        '
        Me.risiko945400.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko945400.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko945400.EditableBeitragssatz = False
        Me.risiko945400.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko945400.Infotext = ""
        Me.risiko945400.LabelBS = "Beitragssatz"
        Me.risiko945400.LabelMenge = "Menge"
        Me.risiko945400.LabelRisiko = "Zeile 1"
        Me.risiko945400.Location = New System.Drawing.Point(15, 1425)
        Me.risiko945400.ManuellerBS = False
        Me.risiko945400.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko945400.Name = "risiko945400"
        Me.risiko945400.ShowBeitrag = True
        Me.risiko945400.ShowControl = False
        Me.risiko945400.ShowInfo = True
        Me.risiko945400.ShowMenge = True
        Me.risiko945400.ShowMindestbeitrag = False
        Me.risiko945400.Size = New System.Drawing.Size(928, 88)
        Me.risiko945400.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko945400.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko945400.SuffixMenge = " "
        Me.risiko945400.TabIndex = 16
        Me.risiko945400.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko945400.Wagnis = Nothing
        '
        'grpBHV25_28
        '
        Me.grpBHV25_28.AktivesPanel = True
        Me.grpBHV25_28.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpBHV25_28.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpBHV25_28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV25_28.Appearance.Options.UseBackColor = True
        Me.grpBHV25_28.Appearance.Options.UseBorderColor = True
        Me.grpBHV25_28.Appearance.Options.UseFont = True
        Me.grpBHV25_28.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV25_28.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpBHV25_28.AppearanceCaption.Options.UseFont = True
        Me.grpBHV25_28.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV25_28.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV25_28.Controls.Add(Me.risiko466600)
        Me.grpBHV25_28.Controls.Add(Me.risiko466700)
        Me.grpBHV25_28.Controls.Add(Me.risiko159901)
        Me.grpBHV25_28.Controls.Add(Me.risiko801001)
        Me.grpBHV25_28.Label = "Bauherren-Haftpflichtversicherung"
        Me.grpBHV25_28.Location = New System.Drawing.Point(0, 5923)
        Me.grpBHV25_28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV25_28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV25_28.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV25_28.Name = "grpBHV25_28"
        Me.grpBHV25_28.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV25_28.Size = New System.Drawing.Size(944, 349)
        Me.grpBHV25_28.TabIndex = 0
        '
        'risiko466600
        '
        Me.risiko466600.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko466600.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko466600.EditableBeitragssatz = False
        Me.risiko466600.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko466600.Infotext = ""
        Me.risiko466600.LabelBS = "Beitragssatz"
        Me.risiko466600.LabelMenge = "Menge"
        Me.risiko466600.LabelRisiko = "Zeile 1"
        Me.risiko466600.Location = New System.Drawing.Point(15, 122)
        Me.risiko466600.ManuellerBS = False
        Me.risiko466600.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko466600.Name = "risiko466600"
        Me.risiko466600.ShowBeitrag = True
        Me.risiko466600.ShowControl = False
        Me.risiko466600.ShowInfo = True
        Me.risiko466600.ShowMenge = True
        Me.risiko466600.ShowMindestbeitrag = False
        Me.risiko466600.Size = New System.Drawing.Size(928, 88)
        Me.risiko466600.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko466600.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko466600.SuffixMenge = " "
        Me.risiko466600.TabIndex = 1
        Me.risiko466600.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko466600.Wagnis = Nothing
        '
        'risiko466700
        '
        Me.risiko466700.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko466700.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko466700.EditableBeitragssatz = True
        Me.risiko466700.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko466700.Infotext = ""
        Me.risiko466700.LabelBS = "Zuschlagssatz"
        Me.risiko466700.LabelMenge = "Menge"
        Me.risiko466700.LabelRisiko = "Zeile 1"
        Me.risiko466700.Location = New System.Drawing.Point(15, 284)
        Me.risiko466700.ManuellerBS = False
        Me.risiko466700.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko466700.Name = "risiko466700"
        Me.risiko466700.ShowBeitrag = False
        Me.risiko466700.ShowControl = False
        Me.risiko466700.ShowInfo = True
        Me.risiko466700.ShowMenge = False
        Me.risiko466700.ShowMindestbeitrag = False
        Me.risiko466700.Size = New System.Drawing.Size(928, 55)
        Me.risiko466700.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko466700.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko466700.SuffixMenge = " "
        Me.risiko466700.TabIndex = 3
        Me.risiko466700.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko466700.Wagnis = Nothing
        '
        'risiko159901
        '
        Me.risiko159901.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko159901.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko159901.EditableBeitragssatz = False
        Me.risiko159901.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko159901.Infotext = ""
        Me.risiko159901.LabelBS = "Beitragssatz"
        Me.risiko159901.LabelMenge = "Menge"
        Me.risiko159901.LabelRisiko = "Zeile 1"
        Me.risiko159901.Location = New System.Drawing.Point(15, 28)
        Me.risiko159901.ManuellerBS = False
        Me.risiko159901.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko159901.Name = "risiko159901"
        Me.risiko159901.ShowBeitrag = True
        Me.risiko159901.ShowControl = False
        Me.risiko159901.ShowInfo = True
        Me.risiko159901.ShowMenge = True
        Me.risiko159901.ShowMindestbeitrag = False
        Me.risiko159901.Size = New System.Drawing.Size(928, 88)
        Me.risiko159901.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko159901.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko159901.SuffixMenge = " "
        Me.risiko159901.TabIndex = 0
        Me.risiko159901.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko159901.Wagnis = Nothing
        '
        'risiko801001
        '
        Me.risiko801001.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko801001.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko801001.EditableBeitragssatz = True
        Me.risiko801001.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko801001.Infotext = ""
        Me.risiko801001.LabelBS = "Zuschlagssatz"
        Me.risiko801001.LabelMenge = "Menge"
        Me.risiko801001.LabelRisiko = "Zeile 1"
        Me.risiko801001.Location = New System.Drawing.Point(15, 216)
        Me.risiko801001.ManuellerBS = False
        Me.risiko801001.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko801001.Name = "risiko801001"
        Me.risiko801001.ShowBeitrag = False
        Me.risiko801001.ShowControl = False
        Me.risiko801001.ShowInfo = True
        Me.risiko801001.ShowMenge = False
        Me.risiko801001.ShowMindestbeitrag = False
        Me.risiko801001.Size = New System.Drawing.Size(928, 55)
        Me.risiko801001.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko801001.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko801001.SuffixMenge = " "
        Me.risiko801001.TabIndex = 2
        Me.risiko801001.Tarif = clsRisiko.TarifEnum.kein
        Me.risiko801001.Wagnis = Nothing
        '
        'grpUHV01_04
        '
        Me.grpUHV01_04.AktivesPanel = True
        Me.grpUHV01_04.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpUHV01_04.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpUHV01_04.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpUHV01_04.Appearance.Options.UseBackColor = True
        Me.grpUHV01_04.Appearance.Options.UseBorderColor = True
        Me.grpUHV01_04.Appearance.Options.UseFont = True
        Me.grpUHV01_04.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpUHV01_04.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpUHV01_04.AppearanceCaption.Options.UseFont = True
        Me.grpUHV01_04.AppearanceCaption.Options.UseForeColor = True
        Me.grpUHV01_04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpUHV01_04.Controls.Add(Me.lblRisiko877000)
        Me.grpUHV01_04.Controls.Add(Me.objDetailRisiko877000)
        Me.grpUHV01_04.Controls.Add(Me.curBeitragRisiko873200)
        Me.grpUHV01_04.Controls.Add(Me.lblBeitragUHVOpt01)
        Me.grpUHV01_04.Controls.Add(Me.cmdAddRisiko873300)
        Me.grpUHV01_04.Controls.Add(Me.cmdAddRisiko877000)
        Me.grpUHV01_04.Controls.Add(Me.suffixBeitragUHVOpt01)
        Me.grpUHV01_04.Controls.Add(Me.optRisiko873200)
        Me.grpUHV01_04.Controls.Add(Me.curBeitragRisiko877000)
        Me.grpUHV01_04.Controls.Add(Me.curBeitragRisiko873300)
        Me.grpUHV01_04.Controls.Add(Me.lblBeitragUHVOpt04)
        Me.grpUHV01_04.Controls.Add(Me.suffixBeitragUHVOpt04)
        Me.grpUHV01_04.Controls.Add(Me.suffixBeitragUHVOpt05)
        Me.grpUHV01_04.Controls.Add(Me.lblBeitragUHVOpt05)
        Me.grpUHV01_04.Controls.Add(Me.infoUHVOpt04)
        Me.grpUHV01_04.Controls.Add(Me.lblRisiko873200)
        Me.grpUHV01_04.Controls.Add(Me.chkRisiko873200)
        Me.grpUHV01_04.Controls.Add(Me.chkRisiko877000)
        Me.grpUHV01_04.Controls.Add(Me.chkRisiko873300)
        Me.grpUHV01_04.Controls.Add(Me.objDetailRisiko873300)
        Me.grpUHV01_04.Label = "Umwelthaftpflichtversicherung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpUHV01_04.Location = New System.Drawing.Point(0, 8379)
        Me.grpUHV01_04.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpUHV01_04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpUHV01_04.Margin = New System.Windows.Forms.Padding(5)
        Me.grpUHV01_04.Name = "grpUHV01_04"
        Me.grpUHV01_04.Padding = New System.Windows.Forms.Padding(5)
        Me.grpUHV01_04.Size = New System.Drawing.Size(944, 401)
        Me.grpUHV01_04.TabIndex = 0
        '
        'lblRisiko877000
        '
        Me.lblRisiko877000.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisiko877000.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisiko877000.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisiko877000.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRisiko877000.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRisiko877000.Location = New System.Drawing.Point(37, 244)
        Me.lblRisiko877000.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisiko877000.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisiko877000.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblRisiko877000.Name = "lblRisiko877000"
        Me.lblRisiko877000.Size = New System.Drawing.Size(360, 37)
        Me.lblRisiko877000.TabIndex = 13
        Me.lblRisiko877000.Text = "Abwasser- und Einwirkungsrisiko (Risikobaustein 1.2.4)," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wagnis 877000"
        '
        'objDetailRisiko877000
        '
        Me.objDetailRisiko877000.AllowDelete = True
        Me.objDetailRisiko877000.AllowEdit = False
        Me.objDetailRisiko877000.BackColor = System.Drawing.Color.Transparent
        Me.objDetailRisiko877000.Enabled = False
        Me.objDetailRisiko877000.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objDetailRisiko877000.LfdNummer = 0
        Me.objDetailRisiko877000.Location = New System.Drawing.Point(37, 292)
        Me.objDetailRisiko877000.Name = "objDetailRisiko877000"
        Me.objDetailRisiko877000.ShowCaptionLine = True
        Me.objDetailRisiko877000.ShowDataRow = True
        Me.objDetailRisiko877000.Size = New System.Drawing.Size(855, 66)
        Me.objDetailRisiko877000.TabIndex = 17
        '
        'curBeitragRisiko873200
        '
        Me.curBeitragRisiko873200.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragRisiko873200.EditValue = ""
        Me.curBeitragRisiko873200.Fehlermeldung = Nothing
        Me.curBeitragRisiko873200.HideValueByDisabling = False
        Me.curBeitragRisiko873200.IsError = False
        Me.curBeitragRisiko873200.IsPflichtfeld = False
        Me.curBeitragRisiko873200.IsReadOnly = True
        Me.curBeitragRisiko873200.KillValueByDisabling = True
        Me.curBeitragRisiko873200.Location = New System.Drawing.Point(812, 32)
        Me.curBeitragRisiko873200.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitragRisiko873200.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragRisiko873200.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragRisiko873200.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragRisiko873200.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragRisiko873200.Name = "curBeitragRisiko873200"
        Me.curBeitragRisiko873200.NullByDisabled = True
        Me.curBeitragRisiko873200.NumericFormat = "n2"
        Me.curBeitragRisiko873200.Precision = 2
        Me.curBeitragRisiko873200.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragRisiko873200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko873200.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko873200.Properties.Appearance.Options.UseFont = True
        Me.curBeitragRisiko873200.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragRisiko873200.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragRisiko873200.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBeitragRisiko873200.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragRisiko873200.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko873200.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko873200.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragRisiko873200.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragRisiko873200.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragRisiko873200.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragRisiko873200.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragRisiko873200.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko873200.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko873200.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragRisiko873200.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragRisiko873200.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragRisiko873200.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragRisiko873200.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragRisiko873200.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragRisiko873200.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragRisiko873200.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragRisiko873200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragRisiko873200.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    End Sub

End Class

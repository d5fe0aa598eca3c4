Partial Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart9()
        '
        'txt900100_VN
        '
        Me.txt900100_VN.IsPflichtfeld = False
        Me.txt900100_VN.IsReadOnly = False
        Me.txt900100_VN.KillValueByDisabling = False
        Me.txt900100_VN.Location = New System.Drawing.Point(279, 213)
        Me.txt900100_VN.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txt900100_VN.Name = "txt900100_VN"
        Me.txt900100_VN.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txt900100_VN.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt900100_VN.Properties.Appearance.Options.UseFont = True
        Me.txt900100_VN.Properties.Appearance.Options.UseForeColor = True
        Me.txt900100_VN.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txt900100_VN.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txt900100_VN.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txt900100_VN.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txt900100_VN.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txt900100_VN.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txt900100_VN.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txt900100_VN.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt900100_VN.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txt900100_VN.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txt900100_VN.Properties.AppearanceFocused.Options.UseFont = True
        Me.txt900100_VN.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txt900100_VN.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txt900100_VN.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txt900100_VN.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txt900100_VN.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txt900100_VN.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txt900100_VN.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txt900100_VN.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txt900100_VN.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt900100_VN.Properties.AutoHeight = False
        Me.txt900100_VN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txt900100_VN.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txt900100_VN.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txt900100_VN.Properties.MaxLength = 80
        Me.txt900100_VN.Size = New System.Drawing.Size(394, 25)
        Me.txt900100_VN.TabIndex = 3
        '
        'lbl900100_VN
        '
        Me.lbl900100_VN.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lbl900100_VN.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbl900100_VN.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl900100_VN.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbl900100_VN.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl900100_VN.Location = New System.Drawing.Point(35, 217)
        Me.lbl900100_VN.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lbl900100_VN.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbl900100_VN.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lbl900100_VN.Name = "lbl900100_VN"
        Me.lbl900100_VN.Size = New System.Drawing.Size(195, 16)
        Me.lbl900100_VN.TabIndex = 2
        Me.lbl900100_VN.Text = "Versicherte Personen"
        '
        'risiko183000
        '
        Me.risiko183000.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko183000.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko183000.EditableBeitragssatz = False
        Me.risiko183000.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko183000.Infotext = ""
        Me.risiko183000.LabelBS = "Beitragssatz"
        Me.risiko183000.LabelMenge = "Menge"
        Me.risiko183000.LabelRisiko = "Zeile 1"
        Me.risiko183000.Location = New System.Drawing.Point(15, 30)
        Me.risiko183000.ManuellerBS = False
        Me.risiko183000.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko183000.Name = "risiko183000"
        Me.risiko183000.ShowBeitrag = True
        Me.risiko183000.ShowControl = False
        Me.risiko183000.ShowInfo = True
        Me.risiko183000.ShowMenge = True
        Me.risiko183000.ShowMindestbeitrag = False
        Me.risiko183000.Size = New System.Drawing.Size(928, 88)
        Me.risiko183000.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko183000.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko183000.SuffixMenge = " "
        Me.risiko183000.TabIndex = 0
        Me.risiko183000.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko183000.Wagnis = Nothing
        '
        'risiko900100
        '
        Me.risiko900100.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko900100.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko900100.EditableBeitragssatz = False
        Me.risiko900100.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko900100.Infotext = ""
        Me.risiko900100.LabelBS = "Beitragssatz"
        Me.risiko900100.LabelMenge = "Menge"
        Me.risiko900100.LabelRisiko = "Risiko"
        Me.risiko900100.Location = New System.Drawing.Point(15, 118)
        Me.risiko900100.ManuellerBS = False
        Me.risiko900100.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko900100.Name = "risiko900100"
        Me.risiko900100.ShowBeitrag = True
        Me.risiko900100.ShowControl = False
        Me.risiko900100.ShowInfo = True
        Me.risiko900100.ShowMenge = True
        Me.risiko900100.ShowMindestbeitrag = False
        Me.risiko900100.Size = New System.Drawing.Size(928, 88)
        Me.risiko900100.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko900100.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko900100.SuffixMenge = " "
        Me.risiko900100.TabIndex = 1
        Me.risiko900100.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko900100.Wagnis = Nothing
        '
        'risiko901003
        '
        Me.risiko901003.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko901003.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko901003.EditableBeitragssatz = False
        Me.risiko901003.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko901003.Infotext = ""
        Me.risiko901003.LabelBS = "Beitragssatz"
        Me.risiko901003.LabelMenge = "Menge"
        Me.risiko901003.LabelRisiko = "Zeile 1"
        Me.risiko901003.Location = New System.Drawing.Point(15, 244)
        Me.risiko901003.ManuellerBS = False
        Me.risiko901003.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko901003.Name = "risiko901003"
        Me.risiko901003.ShowBeitrag = True
        Me.risiko901003.ShowControl = False
        Me.risiko901003.ShowInfo = True
        Me.risiko901003.ShowMenge = True
        Me.risiko901003.ShowMindestbeitrag = False
        Me.risiko901003.Size = New System.Drawing.Size(928, 88)
        Me.risiko901003.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko901003.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko901003.SuffixMenge = " "
        Me.risiko901003.TabIndex = 4
        Me.risiko901003.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko901003.Wagnis = Nothing
        '
        'risiko300100
        '
        Me.risiko300100.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko300100.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko300100.EditableBeitragssatz = False
        Me.risiko300100.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko300100.Infotext = ""
        Me.risiko300100.LabelBS = "Beitragssatz"
        Me.risiko300100.LabelMenge = "Menge"
        Me.risiko300100.LabelRisiko = "Risiko"
        Me.risiko300100.Location = New System.Drawing.Point(15, 365)
        Me.risiko300100.ManuellerBS = False
        Me.risiko300100.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko300100.Name = "risiko300100"
        Me.risiko300100.ShowBeitrag = True
        Me.risiko300100.ShowControl = False
        Me.risiko300100.ShowInfo = True
        Me.risiko300100.ShowMenge = True
        Me.risiko300100.ShowMindestbeitrag = False
        Me.risiko300100.Size = New System.Drawing.Size(928, 88)
        Me.risiko300100.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko300100.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko300100.SuffixMenge = " "
        Me.risiko300100.TabIndex = 7
        Me.risiko300100.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko300100.Wagnis = Nothing
        '
        'risiko301000
        '
        Me.risiko301000.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko301000.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko301000.EditableBeitragssatz = False
        Me.risiko301000.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko301000.Infotext = ""
        Me.risiko301000.LabelBS = "Beitragssatz"
        Me.risiko301000.LabelMenge = "Menge"
        Me.risiko301000.LabelRisiko = "Risiko"
        Me.risiko301000.Location = New System.Drawing.Point(15, 453)
        Me.risiko301000.ManuellerBS = False
        Me.risiko301000.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko301000.Name = "risiko301000"
        Me.risiko301000.ShowBeitrag = True
        Me.risiko301000.ShowControl = False
        Me.risiko301000.ShowInfo = True
        Me.risiko301000.ShowMenge = True
        Me.risiko301000.ShowMindestbeitrag = False
        Me.risiko301000.Size = New System.Drawing.Size(928, 88)
        Me.risiko301000.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko301000.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko301000.SuffixMenge = " "
        Me.risiko301000.TabIndex = 8
        Me.risiko301000.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko301000.Wagnis = Nothing
        '
        'ucPanelProdukterweiterungen
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpBHV54_58)
        Me.Controls.Add(Me.grpBHV52_53)
        Me.Controls.Add(Me.grpBHV50_51)
        Me.Controls.Add(Me.grpBHV49)
        Me.Controls.Add(Me.grpBHV47_48)
        Me.Controls.Add(Me.grpBHV46)
        Me.Controls.Add(Me.grpBHV29_45)
        Me.Controls.Add(Me.grpBHV25_28)
        Me.Controls.Add(Me.grpUHV01_04)
        Me.Controls.Add(Me.grpBHV23_24)
        Me.Controls.Add(Me.grpBHV22)
        Me.Controls.Add(Me.grpBHV15_21)
        Me.Controls.Add(Me.grpBHV13_14)
        Me.Controls.Add(Me.grpBHV03_06)
        Me.Controls.Add(Me.grpGewaesserschaden)
        Me.Controls.Add(Me.grpBHV01_02)
        Me.Controls.Add(Me.grpBHV12)
        Me.Controls.Add(Me.grpBHV10_11)
        Me.Controls.Add(Me.grpBHV09)
        Me.Controls.Add(Me.grpBHVLW01_17)
        Me.Controls.Add(Me.grpBHV08)
        Me.Controls.Add(Me.grpBHV07)
        Me.Controls.Add(Me.grpBHV04_06)
        Me.Controls.Add(Me.grpPHV01_03)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "ucPanelProdukterweiterungen"
        Me.Size = New System.Drawing.Size(944, 9600)
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBHV54_58, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV54_58.ResumeLayout(False)
        Me.grpBHV54_58.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBHV52_53, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV52_53.ResumeLayout(False)
        Me.grpBHV52_53.PerformLayout()
        CType(Me.grpBHV50_51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV50_51.ResumeLayout(False)
        Me.grpBHV50_51.PerformLayout()
        CType(Me.grpBHV49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV49.ResumeLayout(False)
        Me.grpBHV49.PerformLayout()
        CType(Me.grpBHV47_48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV47_48.ResumeLayout(False)
        Me.grpBHV47_48.PerformLayout()
        CType(Me.grpBHV46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV46.ResumeLayout(False)
        Me.grpBHV46.PerformLayout()
        CType(Me.grpBHV29_45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV29_45.ResumeLayout(False)
        Me.grpBHV29_45.PerformLayout()
        CType(Me.grpBHV25_28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV25_28.ResumeLayout(False)
        Me.grpBHV25_28.PerformLayout()
        CType(Me.grpUHV01_04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUHV01_04.ResumeLayout(False)
        Me.grpUHV01_04.PerformLayout()
        CType(Me.curBeitragRisiko873200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optRisiko873200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragRisiko877000.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragRisiko873300.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUHVOpt04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRisiko873200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRisiko877000.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRisiko873300.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBHV23_24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV23_24.ResumeLayout(False)
        Me.grpBHV23_24.PerformLayout()
        CType(Me.grpBHV22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV22.ResumeLayout(False)
        Me.grpBHV22.PerformLayout()
        CType(Me.grpBHV15_21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV15_21.ResumeLayout(False)
        Me.grpBHV15_21.PerformLayout()
        CType(Me.grpBHV13_14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV13_14.ResumeLayout(False)
        Me.grpBHV13_14.PerformLayout()
        CType(Me.infoHauptwagnis4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBHV03_06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV03_06.ResumeLayout(False)
        Me.grpBHV03_06.PerformLayout()
        CType(Me.infoHauptwagnis3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGewaesserschaden, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGewaesserschaden.ResumeLayout(False)
        Me.grpGewaesserschaden.PerformLayout()
        CType(Me.curBeitragRisiko021000.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRisiko021000.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBHV01_02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV01_02.ResumeLayout(False)
        Me.grpBHV01_02.PerformLayout()
        CType(Me.infoHauptwagnis1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkErweiterteProdukthaftpflicht.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBHV12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV12.ResumeLayout(False)
        Me.grpBHV12.PerformLayout()
        CType(Me.grpBHV10_11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV10_11.ResumeLayout(False)
        Me.grpBHV10_11.PerformLayout()
        CType(Me.grpBHV09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV09.ResumeLayout(False)
        Me.grpBHV09.PerformLayout()
        CType(Me.info197000, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitrag197000.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs197000.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSU197000.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMB197000.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRisiko197000.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBHVLW01_17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHVLW01_17.ResumeLayout(False)
        Me.grpBHVLW01_17.PerformLayout()
        CType(Me.curLWAusschlussFlurschaeden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curLWAusschlussGewahrsamsschaeden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoLWAusschlussFlurschaeden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curLWEinschluss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLWEinschluss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoHauptwagnis2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLWAusschlussGewahrsamsschaeden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLWAusschlussFlurschaeden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBHV08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV08.ResumeLayout(False)
        Me.grpBHV08.PerformLayout()
        CType(Me.grpBHV07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV07.ResumeLayout(False)
        Me.grpBHV07.PerformLayout()
        CType(Me.info423200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMB423200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBS423200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intMenge423200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitrag423200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStaffel423200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRisiko423200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBHV04_06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBHV04_06.ResumeLayout(False)
        Me.grpBHV04_06.PerformLayout()
        CType(Me.grpPHV01_03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPHV01_03.ResumeLayout(False)
        Me.grpPHV01_03.PerformLayout()
        CType(Me.txt901003_VN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt900100_VN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

End Sub

End Class

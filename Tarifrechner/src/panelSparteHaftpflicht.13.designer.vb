Partial Class panelSparteHaftpflicht
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteHaftpflicht))
        Me.perHaftDauernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perHaftDauernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perHaftDauernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perHaftDauernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perHaftDauernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perHaftDauernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perHaftDauernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perHaftDauernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perHaftDauernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perHaftDauernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perHaftDauernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perHaftDauernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perHaftDauernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perHaftDauernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perHaftDauernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perHaftDauernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perHaftDauernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perHaftDauernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perHaftDauernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perHaftDauernachlass.Properties.AutoHeight = False
        Me.perHaftDauernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perHaftDauernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perHaftDauernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perHaftDauernachlass.Properties.ReadOnly = True
        Me.perHaftDauernachlass.Round1000 = False
        Me.perHaftDauernachlass.ShowErrorMsg = True
        Me.perHaftDauernachlass.ShowZeroValue = False
        Me.perHaftDauernachlass.Size = New System.Drawing.Size(24, 20)
        Me.perHaftDauernachlass.TabIndex = 164
        Me.perHaftDauernachlass.TabStop = False
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'objToolTipController
        '
        Me.objToolTipController.AllowHtmlText = True
        Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objToolTipController.Appearance.Options.UseBackColor = True
        Me.objToolTipController.Appearance.Options.UseFont = True
        Me.objToolTipController.Appearance.Options.UseTextOptions = True
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.AppearanceTitle.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.objToolTipController.Rounded = True
        Me.objToolTipController.ShowBeak = True
        '
        'panelSparteHaftpflicht
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp01Versicherungsumfang)
        Me.Controls.Add(Me.grp04Gesamtbeitrag)
        Me.Controls.Add(Me.grp03Zusatzrisiken)
        Me.Controls.Add(Me.grp02PrivateRisiken)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelSparteHaftpflicht"
        Me.Size = New System.Drawing.Size(944, 961)
        CType(Me.grp04Gesamtbeitrag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04Gesamtbeitrag.ResumeLayout(False)
        Me.grp04Gesamtbeitrag.PerformLayout()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curZwischensumme0a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curExistenzgründernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curZwischensumme0b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perExistenzgründernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNettobeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttobeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curZwischensumme2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03Zusatzrisiken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03Zusatzrisiken.ResumeLayout(False)
        Me.grp03Zusatzrisiken.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragKfz1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKfz1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBSKfz3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intMengeKfz2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragKfz3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intMengeKfz3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnisKfz3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnisKfz1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKfz3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBSKfz1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intMengeKfz1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBSKfz2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKfz2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragKfz2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnisKfz2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFilialen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intAnzFilialen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02PrivateRisiken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02PrivateRisiken.ResumeLayout(False)
        Me.grp02PrivateRisiken.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnisPHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHaftPrivatVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragPHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intMengePHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBSPHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBSPferdeHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHundeHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragHundeHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnisHundeHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intMengeHundeHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBSHundeHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPferdeHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragPferdeHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnisPferdeHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intMengePferdeHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01Versicherungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01Versicherungsumfang.ResumeLayout(False)
        Me.grp01Versicherungsumfang.PerformLayout()
        CType(Me.cmbVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUSV04Umweltschadensversicherung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optUmweltrisiken.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intMenge3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnis1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnis3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnis4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnis5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMenge1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMenge4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMenge5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHaft1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHaft3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHaft4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHaft5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMindestbeitrag1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMindestbeitrag3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMindestbeitrag4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMindestbeitrag5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitrag1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitrag3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitrag4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitrag5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optHaftpflichtVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curHaftJahresbeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perHaftSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perHaftDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

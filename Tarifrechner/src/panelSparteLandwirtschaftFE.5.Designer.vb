Partial Class panelSparteLandwirtschaftFE
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteLandwirtschaftFE))
        Me.curCalc_EE_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_FE.Properties.AutoHeight = False
        Me.curCalc_EE_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_FE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_FE.Properties.ReadOnly = True
        Me.curCalc_EE_FE.Round1000 = False
        Me.curCalc_EE_FE.ShowErrorMsg = True
        Me.curCalc_EE_FE.ShowZeroValue = False
        Me.curCalc_EE_FE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_FE.TabIndex = 46
        Me.curCalc_EE_FE.TabStop = False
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
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.[Bold], System.Drawing.GraphicsUnit.Pixel)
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
        'msgHinweis2
        '
        Me.msgHinweis2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.msgHinweis2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.msgHinweis2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgHinweis2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.msgHinweis2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.msgHinweis2.Location = New System.Drawing.Point(11, 88)
        Me.msgHinweis2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.msgHinweis2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.msgHinweis2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.msgHinweis2.Name = "msgHinweis2"
        Me.msgHinweis2.Size = New System.Drawing.Size(469, 16)
        Me.msgHinweis2.TabIndex = 467
        Me.msgHinweis2.Text = "Lohnmaschinen sind vom Versicherungsschutz ausgeschlossen."
        '
        'lblHinweis2
        '
        Me.lblHinweis2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.[Bold], System.Drawing.GraphicsUnit.Pixel)
        Me.lblHinweis2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblHinweis2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHinweis2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblHinweis2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHinweis2.Location = New System.Drawing.Point(11, 74)
        Me.lblHinweis2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHinweis2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHinweis2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblHinweis2.Name = "lblHinweis2"
        Me.lblHinweis2.Size = New System.Drawing.Size(53, 14)
        Me.lblHinweis2.TabIndex = 466
        Me.lblHinweis2.Text = "Hinweis"
        '
        'panelSparteLandwirtschaftFE
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp02_Maschinen)
        Me.Controls.Add(Me.grp09_Beitragsermittlung)
        Me.Controls.Add(Me.grp07_Ertragsausfall)
        Me.Controls.Add(Me.grp08_Pauschaldeklaration)
        Me.Controls.Add(Me.grp03_Terror)
        Me.Controls.Add(Me.grp06_BesGefahrenFeuer)
        Me.Controls.Add(Me.grp05_Tierhaltung)
        Me.Controls.Add(Me.grp04_ZuschlagGefahren)
        Me.Controls.Add(Me.grp01_VSU)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "panelSparteLandwirtschaftFE"
        Me.Size = New System.Drawing.Size(949, 1282)
        CType(Me.grp03_Terror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03_Terror.ResumeLayout(False)
        Me.grp03_Terror.PerformLayout()
        CType(Me.chkVSeKlauselTerror.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoVSeKlauselTerror, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp09_Beitragsermittlung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp09_Beitragsermittlung.ResumeLayout(False)
        Me.grp09_Beitragsermittlung.PerformLayout()
        CType(Me.curJNB_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJBB_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_RiZ_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTerrorWEBU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTerrorWE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_DN_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_SN_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp06_BesGefahrenFeuer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp06_BesGefahrenFeuer.ResumeLayout(False)
        Me.grp06_BesGefahrenFeuer.PerformLayout()
        CType(Me.optBetriebUmgebung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp07_Ertragsausfall, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp07_Ertragsausfall.ResumeLayout(False)
        Me.grp07_Ertragsausfall.PerformLayout()
        CType(Me.curVSUEA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFeuerEA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05_Tierhaltung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05_Tierhaltung.ResumeLayout(False)
        Me.grp05_Tierhaltung.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02_Maschinen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02_Maschinen.ResumeLayout(False)
        Me.grp02_Maschinen.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSUMaschinen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04_ZuschlagGefahren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04_ZuschlagGefahren.ResumeLayout(False)
        Me.grp04_ZuschlagGefahren.PerformLayout()
        CType(Me.optCalcGefahren_Zuschlag4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optCalcGefahren_Zuschlag1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag4_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag1_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01_VSU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01_VSU.ResumeLayout(False)
        Me.grp01_VSU.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optProduktvariante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoFeuerBetrieb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intFläche_ha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSUabweichend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp08_Pauschaldeklaration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp08_Pauschaldeklaration.ResumeLayout(False)
        Me.grp08_Pauschaldeklaration.PerformLayout()
        CType(Me.chkPauschaldeklaration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_BU_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

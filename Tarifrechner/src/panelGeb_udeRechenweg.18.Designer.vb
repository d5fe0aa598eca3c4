Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeRechenweg))
        '
        'curCalc_JNBeitrag_GL
        '
        Me.curCalc_JNBeitrag_GL.Precision = 2
        Me.curCalc_JNBeitrag_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_JNBeitrag_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_JNBeitrag_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_JNBeitrag_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_GL.Properties.AutoHeight = False
        Me.curCalc_JNBeitrag_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_JNBeitrag_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_JNBeitrag_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_JNBeitrag_GL.Properties.ReadOnly = True
        Me.curCalc_JNBeitrag_GL.Round1000 = False
        Me.curCalc_JNBeitrag_GL.ShowErrorMsg = True
        Me.curCalc_JNBeitrag_GL.ShowZeroValue = False
        Me.curCalc_JNBeitrag_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_JNBeitrag_GL.TabIndex = 571
        Me.curCalc_JNBeitrag_GL.TabStop = False
        '
        'GenLabel89
        '
        Me.GenLabel89.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel89.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel89.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel89.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel89.Location = New System.Drawing.Point(12, 437)
        Me.GenLabel89.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel89.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel89.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel89.Name = "GenLabel89"
        Me.GenLabel89.Size = New System.Drawing.Size(270, 14)
        Me.GenLabel89.TabIndex = 570
        Me.GenLabel89.Text = "Jahresnettobeitrag (ggf. Mindestbeitrag)"
        '
        'GenLabelEUR74
        '
        Me.GenLabelEUR74.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR74.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR74.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR74.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR74.Location = New System.Drawing.Point(435, 405)
        Me.GenLabelEUR74.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR74.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR74.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR74.Name = "GenLabelEUR74"
        Me.GenLabelEUR74.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR74.TabIndex = 565
        Me.GenLabelEUR74.Text = "€"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 460
        Me.PictureBox2.TabStop = False
        '
        'GenLabel90
        '
        Me.GenLabel90.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel90.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel90.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel90.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel90.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel90.Location = New System.Drawing.Point(12, 405)
        Me.GenLabel90.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel90.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel90.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel90.Name = "GenLabel90"
        Me.GenLabel90.Size = New System.Drawing.Size(110, 14)
        Me.GenLabel90.TabIndex = 563
        Me.GenLabel90.Text = "./. Dauernachlass"
        '
        'GenLabel115
        '
        Me.GenLabel115.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel115.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel115.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel115.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel115.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel115.Location = New System.Drawing.Point(340, 27)
        Me.GenLabel115.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel115.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel115.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel115.Name = "GenLabel115"
        Me.GenLabel115.Size = New System.Drawing.Size(27, 14)
        Me.GenLabel115.TabIndex = 1
        Me.GenLabel115.Text = "Glas"
        '
        'panelGebäudeRechenweg
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.GenGroupBox1)
        Me.Controls.Add(Me.grp01Gebaeude)
        Me.Controls.Add(Me.GenGroupBox2)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelGebäudeRechenweg"
        Me.Size = New System.Drawing.Size(915, 2010)
        CType(Me.GenGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox1.ResumeLayout(False)
        Me.GenGroupBox1.PerformLayout()
        CType(Me.curCalc_JNBeitrag_MVTerror.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_NLHZ_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_NLHZ_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_NLHZ_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZS2_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZS2_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_KNL_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_TNL_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_TNL_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_TNL_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_TNL_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_TNL_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_TNL_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JBBeitrag_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JBBeitrag_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JBBeitrag_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_VersSt_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_VersSt_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_VersSt_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JNBeitrag_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JNBeitrag_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JNBeitrag_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_DNL_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_DNL_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_DNL_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS1_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS1_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS1_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_KNL_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_KNL_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Beitrag_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Beitrag_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Beitrag_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BBS_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BBS_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BBS_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZusGef_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZusGef_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZS1_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZS1_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZS1_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BesGef_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BesGef_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BesGef_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_MVFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_MVST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_MVLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01Gebaeude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01Gebaeude.ResumeLayout(False)
        Me.grp01Gebaeude.PerformLayout()
        CType(Me.curCalc_JNBeitrag_Terror.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_TNL_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_TNL_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_TNL_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_TNL_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_TNL_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_TNL_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JBBeitrag_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JBBeitrag_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JBBeitrag_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_VersSt_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_VersSt_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_VersSt_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JNBeitrag_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JNBeitrag_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JNBeitrag_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_DNL_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_DNL_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_DNL_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS3_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS3_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS3_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_KNL_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_KNL_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_KNL_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS2_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS2_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS2_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ErhEnt_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ErhEnt_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ErhEnt_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS1_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS1_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS1_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Beitrag442_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Beitrag441_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Beitrag_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Beitrag_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Beitrag_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BBS_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BBS_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BBS_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZusGef_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZusGef_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZS2_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZS2_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_SBNL_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_SBNL_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZS1_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZS1_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ZS1_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BesGef_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BesGef_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BesGef_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenGroupBox2.ResumeLayout(False)
        Me.GenGroupBox2.PerformLayout()
        CType(Me.curCalc_ZS5_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_SBNL_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS4_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_WA_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS3_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GebNL_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS2_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BesEins_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZS1_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_ZusEins_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Beitrag_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_DNL_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_TNL_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_TNL_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JBBeitrag_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_VersSt_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_JNBeitrag_GL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class panelGebäudeGlas
    Inherits System.Windows.Forms.UserControl

    'WICHTIG: Der folgende Prozeduraufruf ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()

        'curBeitragIV
        '
        Me.curBeitragIV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragIV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragIV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragIV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragIV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragIV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragIV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragIV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragIV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragIV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragIV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragIV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragIV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragIV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragIV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragIV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragIV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragIV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragIV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragIV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragIV.Properties.AutoHeight = False
        Me.curBeitragIV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitragIV.Properties.DisplayFormat.FormatString = "c2"
        Me.curBeitragIV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBeitragIV.Properties.EditFormat.FormatString = "c2"
        Me.curBeitragIV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBeitragIV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragIV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragIV.Properties.ReadOnly = True
        Me.curBeitragIV.Round1000 = False
        Me.curBeitragIV.ShowErrorMsg = True
        Me.curBeitragIV.ShowZeroValue = False
        Me.curBeitragIV.Size = New System.Drawing.Size(80, 25)
        Me.curBeitragIV.TabIndex = 24
        Me.curBeitragIV.TabStop = False
        '
        'unitFlaecheIV
        '
        Me.unitFlaecheIV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFlaecheIV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFlaecheIV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFlaecheIV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitFlaecheIV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitFlaecheIV.Location = New System.Drawing.Point(619, 164)
        Me.unitFlaecheIV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFlaecheIV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFlaecheIV.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitFlaecheIV.Name = "unitFlaecheIV"
        Me.unitFlaecheIV.Size = New System.Drawing.Size(19, 14)
        Me.unitFlaecheIV.TabIndex = 19
        Me.unitFlaecheIV.Text = "qm"
        '
        'panelGebäudeGlas
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp04Nachlass)
        Me.Controls.Add(Me.grp07Beitragsermittlung)
        Me.Controls.Add(Me.grp06Selbstbehalt)
        Me.Controls.Add(Me.grp05Werbeanlagen)
        Me.Controls.Add(Me.grp03BesEinschluesse)
        Me.Controls.Add(Me.grp02ZusEinschluesse)
        Me.Controls.Add(Me.grpGlas1)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelGebäudeGlas"
        Me.Size = New System.Drawing.Size(915, 1021)
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04Nachlass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04Nachlass.ResumeLayout(False)
        Me.grp04Nachlass.PerformLayout()
        CType(Me.chkNachlass624.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perNL624.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNL624.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp07Beitragsermittlung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp07Beitragsermittlung.ResumeLayout(False)
        Me.grp07Beitragsermittlung.PerformLayout()
        CType(Me.curZwischensumme0a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curZwischensumme0b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNettobeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttobeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp06Selbstbehalt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp06Selbstbehalt.ResumeLayout(False)
        Me.grp06Selbstbehalt.PerformLayout()
        CType(Me.perGlasSB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGlasSB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGlasSBBetrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05Werbeanlagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05Werbeanlagen.ResumeLayout(False)
        Me.grp05Werbeanlagen.PerformLayout()
        CType(Me.infoGlasWerbeanlagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschlussWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehungWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschlussWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGlasSonderkostenBeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGlasSonderkosten.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGlasSonderkostenErhoehung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasSonderkosten.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03BesEinschluesse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03BesEinschluesse.ResumeLayout(False)
        Me.grp03BesEinschluesse.PerformLayout()
        CType(Me.chkGlasSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschlussSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehungSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschlussSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02ZusEinschluesse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02ZusEinschluesse.ResumeLayout(False)
        Me.grp02ZusEinschluesse.PerformLayout()
        CType(Me.info02ZusEinschluesse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curErhoehung4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curEinschluss4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEinschluss4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEinschluss1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGlas1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGlas1.ResumeLayout(False)
        Me.grpGlas1.PerformLayout()
        CType(Me.infoGlas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragsatzI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasIII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragIII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBeitragsatzIII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGlasIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intFlaecheIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragsatzIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitragIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

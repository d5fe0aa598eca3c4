Partial Class ucGebaeude
     Inherits System.Windows.Forms.UserControl

     'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
     'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
     'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
     Private Sub InitializeComponentPart7()
		Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(ucGebaeude))
		Me.lblVorversicherung.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
		Me.lblVorversicherung.Name = "lblVorversicherung"
		Me.lblVorversicherung.Size = New System.Drawing.Size(274, 16)
		Me.lblVorversicherung.TabIndex = 5
		Me.lblVorversicherung.Text = "Rohbauversicherung gegen Feuerschäden" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me.cmbVSU.EditValue = ""
		Me.cmbVSU.Enabled = False
		Me.cmbVSU.Fehlermeldung = Nothing
		Me.cmbVSU.IsError = False
		Me.cmbVSU.IsPflichtfeld = False
		Me.cmbVSU.IsReadOnly = False
		Me.cmbVSU.Location = New System.Drawing.Point(467, 31)
		Me.cmbVSU.Margin = New System.Windows.Forms.Padding(10, 4, 10, 15)
		Me.cmbVSU.Name = "cmbVSU"
		Me.cmbVSU.OnlyListentries = True
		Me.cmbVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
		Me.cmbVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
		Me.cmbVSU.Properties.Appearance.Options.UseFont = True
		Me.cmbVSU.Properties.Appearance.Options.UseForeColor = True
		Me.cmbVSU.Properties.Appearance.Options.UseTextOptions = True
		Me.cmbVSU.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.cmbVSU.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
		Me.cmbVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.cmbVSU.Properties.AppearanceDisabled.Options.UseBackColor = True
		Me.cmbVSU.Properties.AppearanceDisabled.Options.UseFont = True
		Me.cmbVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.cmbVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
		Me.cmbVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.cmbVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
		Me.cmbVSU.Properties.AppearanceFocused.Options.UseFont = True
		Me.cmbVSU.Properties.AppearanceFocused.Options.UseForeColor = True
		Me.cmbVSU.Properties.AppearanceFocused.Options.UseTextOptions = True
		Me.cmbVSU.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.cmbVSU.Properties.AppearanceReadOnly.BackColor = Tarifrechner.globalLayout.READONLY_COLOR
		Me.cmbVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
		Me.cmbVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
		Me.cmbVSU.Properties.AppearanceReadOnly.Options.UseFont = True
		Me.cmbVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
		Me.cmbVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
		Me.cmbVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.cmbVSU.Properties.AutoHeight = False
		Me.cmbVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
		Me.cmbVSU.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cmbVSU.Properties.Items.AddRange(New Object() {"gleitender Neuwert", "Neuwert", "Zeitwert", "Wertzuschlag"})
		Me.cmbVSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
		Me.cmbVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.cmbVSU.ShowErrorMsg = True
		Me.cmbVSU.Size = New System.Drawing.Size(207, 25)
		Me.cmbVSU.TabIndex = 4
		Me.suffixUHVWasserBeitrag02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
		Me.suffixUHVWasserBeitrag02.Appearance.ForeColor = System.Drawing.Color.Black
		Me.suffixUHVWasserBeitrag02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.suffixUHVWasserBeitrag02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		Me.suffixUHVWasserBeitrag02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
		Me.suffixUHVWasserBeitrag02.Location = New System.Drawing.Point(411, 35)
		Me.suffixUHVWasserBeitrag02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
		Me.suffixUHVWasserBeitrag02.LookAndFeel.UseDefaultLookAndFeel = False
		Me.suffixUHVWasserBeitrag02.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
		Me.suffixUHVWasserBeitrag02.Name = "suffixUHVWasserBeitrag02"
		Me.suffixUHVWasserBeitrag02.Size = New System.Drawing.Size(8, 16)
		Me.suffixUHVWasserBeitrag02.TabIndex = 2
		Me.suffixUHVWasserBeitrag02.Text = "€"
		Me.curVSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.curVSU.EditValue = ""
		Me.curVSU.Fehlermeldung = Nothing
		Me.curVSU.HideValueByDisabling = False
		Me.curVSU.IsError = False
		Me.curVSU.IsPflichtfeld = False
		Me.curVSU.IsReadOnly = False
		Me.curVSU.KillValueByDisabling = True
		Me.curVSU.Location = New System.Drawing.Point(304, 31)
		Me.curVSU.Margin = New System.Windows.Forms.Padding(4, 4, 4, 15)
		Me.curVSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
		Me.curVSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.curVSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
		Me.curVSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
		Me.curVSU.Name = "curVSU"
		Me.curVSU.NullByDisabled = True
		Me.curVSU.NumericFormat = "n0"
		Me.curVSU.Precision = 0
		Me.curVSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
		Me.curVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.curVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
		Me.curVSU.Properties.Appearance.Options.UseFont = True
		Me.curVSU.Properties.Appearance.Options.UseForeColor = True
		Me.curVSU.Properties.Appearance.Options.UseTextOptions = True
		Me.curVSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.curVSU.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.curVSU.Properties.AppearanceDisabled.BackColor = Tarifrechner.globalLayout.DISABLED_COLOR
		Me.curVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.curVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
		Me.curVSU.Properties.AppearanceDisabled.Options.UseBackColor = True
		Me.curVSU.Properties.AppearanceDisabled.Options.UseFont = True
		Me.curVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
		Me.curVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
		Me.curVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.curVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.curVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
		Me.curVSU.Properties.AppearanceFocused.Options.UseFont = True
		Me.curVSU.Properties.AppearanceFocused.Options.UseForeColor = True
		Me.curVSU.Properties.AppearanceFocused.Options.UseTextOptions = True
		Me.curVSU.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.curVSU.Properties.AppearanceReadOnly.BackColor = Tarifrechner.globalLayout.READONLY_COLOR
		Me.curVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.curVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
		Me.curVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
		Me.curVSU.Properties.AppearanceReadOnly.Options.UseFont = True
		Me.curVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
		Me.curVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
		Me.curVSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.curVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.curVSU.Properties.AutoHeight = False
		Me.curVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
		Me.curVSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
		Me.curVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.curVSU.Round1000 = False
		Me.curVSU.ShowErrorMsg = True
		Me.curVSU.ShowZeroValue = False
		Me.curVSU.Size = New System.Drawing.Size(100, 25)
		Me.curVSU.TabIndex = 1
		Me.lblUHVWasserBeitrag02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
		Me.lblUHVWasserBeitrag02.Appearance.ForeColor = System.Drawing.Color.Black
		Me.lblUHVWasserBeitrag02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.lblUHVWasserBeitrag02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		Me.lblUHVWasserBeitrag02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.lblUHVWasserBeitrag02.Location = New System.Drawing.Point(17, 35)
		Me.lblUHVWasserBeitrag02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
		Me.lblUHVWasserBeitrag02.LookAndFeel.UseDefaultLookAndFeel = False
		Me.lblUHVWasserBeitrag02.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
		Me.lblUHVWasserBeitrag02.Name = "lblUHVWasserBeitrag02"
		Me.lblUHVWasserBeitrag02.Size = New System.Drawing.Size(222, 16)
		Me.lblUHVWasserBeitrag02.TabIndex = 0
		Me.lblUHVWasserBeitrag02.Text = "Versicherungssumme"
		Me.infoUSV04Umweltschadensversicherung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.infoUSV04Umweltschadensversicherung.Image = CType(resources.GetObject("infoUSV04Umweltschadensversicherung.Image"), System.Drawing.Image)
		Me.infoUSV04Umweltschadensversicherung.Location = New System.Drawing.Point(871, 18)
		Me.infoUSV04Umweltschadensversicherung.Margin = New System.Windows.Forms.Padding(0)
		Me.infoUSV04Umweltschadensversicherung.Name = "infoUSV04Umweltschadensversicherung"
		Me.infoUSV04Umweltschadensversicherung.Size = New System.Drawing.Size(14, 14)
		Me.infoUSV04Umweltschadensversicherung.TabIndex = 19
		Me.infoUSV04Umweltschadensversicherung.TabStop = False
		Me.infoUSV04Umweltschadensversicherung.Visible = False
		Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
		Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
		Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
		Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.GenLabel1.Location = New System.Drawing.Point(427, 35)
		Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
		Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
		Me.GenLabel1.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
		Me.GenLabel1.Name = "GenLabel1"
		Me.GenLabel1.Size = New System.Drawing.Size(42, 16)
		Me.GenLabel1.TabIndex = 3
		Me.GenLabel1.Text = "nach"
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
		Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
		Me.Controls.Add(Me.grpGeb05Einschluesse)
		Me.Controls.Add(Me.grpGeb04Gefahren)
		Me.Controls.Add(Me.grpGeb03SB)
		Me.Controls.Add(Me.grpGeb02BS)
		Me.Controls.Add(Me.grpGeb01VSU)
		Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
		Me.Name = "ucGebaeude"
		Me.Size = New System.Drawing.Size(892, 1001)
		CType(Me.grpGeb05Einschluesse, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpGeb05Einschluesse.ResumeLayout(False)
		Me.grpGeb05Einschluesse.PerformLayout()
		CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenCheckEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenCheckEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.grpGeb04Gefahren, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpGeb04Gefahren.ResumeLayout(False)
		Me.grpGeb04Gefahren.PerformLayout()
		CType(Me.chkGefahr06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkGefahr05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkGefahr04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkGefahr03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkGefahr02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkGefahr01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GenNumericEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.grpGeb03SB, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpGeb03SB.ResumeLayout(False)
		Me.grpGeb03SB.PerformLayout()
		CType(Me.cmbSelbstbehaltST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cmbSelbstbehaltLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.perSBRabattST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.perSBRabattLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.grpGeb02BS, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpGeb02BS.ResumeLayout(False)
		Me.grpGeb02BS.PerformLayout()
		CType(Me.bsManuellST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.perAbweichungST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bsST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bsManuellLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.perAbweichungLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bsLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bsManuellFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.perAbweichungFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bsFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.grpGeb01VSU, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpGeb01VSU.ResumeLayout(False)
		Me.grpGeb01VSU.PerformLayout()
		CType(Me.dtmFertigstellung.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dtmFertigstellung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.optAnschlussdeckung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.optRohbau.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cmbVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.curVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.infoUSV04Umweltschadensversicherung, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	
End Class

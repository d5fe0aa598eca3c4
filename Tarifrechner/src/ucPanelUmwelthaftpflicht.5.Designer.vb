Partial Class ucPanelUmwelthaftpflicht
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'sufPersonenmaximierung
        '
        Me.sufPersonenmaximierung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufPersonenmaximierung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufPersonenmaximierung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufPersonenmaximierung.Location = New System.Drawing.Point(461, 99)
        Me.sufPersonenmaximierung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufPersonenmaximierung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufPersonenmaximierung.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufPersonenmaximierung.Name = "sufPersonenmaximierung"
        Me.sufPersonenmaximierung.Size = New System.Drawing.Size(8, 14)
        Me.sufPersonenmaximierung.TabIndex = 7
        Me.sufPersonenmaximierung.Text = "€"
        '
        'sufVSUSachschäden
        '
        Me.sufVSUSachschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVSUSachschäden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVSUSachschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVSUSachschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufVSUSachschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufVSUSachschäden.Location = New System.Drawing.Point(461, 131)
        Me.sufVSUSachschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVSUSachschäden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVSUSachschäden.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufVSUSachschäden.Name = "sufVSUSachschäden"
        Me.sufVSUSachschäden.Size = New System.Drawing.Size(8, 14)
        Me.sufVSUSachschäden.TabIndex = 10
        Me.sufVSUSachschäden.Text = "€"
        '
        'lblPersonenmaximierung
        '
        Me.lblPersonenmaximierung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblPersonenmaximierung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPersonenmaximierung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPersonenmaximierung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblPersonenmaximierung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPersonenmaximierung.Location = New System.Drawing.Point(17, 101)
        Me.lblPersonenmaximierung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblPersonenmaximierung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPersonenmaximierung.Margin = New System.Windows.Forms.Padding(10, 18, 10, 8)
        Me.lblPersonenmaximierung.Name = "lblPersonenmaximierung"
        Me.lblPersonenmaximierung.Size = New System.Drawing.Size(245, 16)
        Me.lblPersonenmaximierung.TabIndex = 5
        Me.lblPersonenmaximierung.Text = "Personenmaximierung"
        '
        'curVSUVermögensschäden
        '
        Me.curVSUVermögensschäden.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUVermögensschäden.EditValue = ""
        Me.curVSUVermögensschäden.Fehlermeldung = Nothing
        Me.curVSUVermögensschäden.HideValueByDisabling = False
        Me.curVSUVermögensschäden.IsError = False
        Me.curVSUVermögensschäden.IsPflichtfeld = False
        Me.curVSUVermögensschäden.IsReadOnly = False
        Me.curVSUVermögensschäden.KillValueByDisabling = True
        Me.curVSUVermögensschäden.Location = New System.Drawing.Point(337, 159)
        Me.curVSUVermögensschäden.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curVSUVermögensschäden.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curVSUVermögensschäden.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUVermögensschäden.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curVSUVermögensschäden.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curVSUVermögensschäden.Name = "curVSUVermögensschäden"
        Me.curVSUVermögensschäden.NullByDisabled = True
        Me.curVSUVermögensschäden.NumericFormat = "n0"
        Me.curVSUVermögensschäden.Precision = 0
        Me.curVSUVermögensschäden.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curVSUVermögensschäden.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUVermögensschäden.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curVSUVermögensschäden.Properties.Appearance.Options.UseFont = True
        Me.curVSUVermögensschäden.Properties.Appearance.Options.UseForeColor = True
        Me.curVSUVermögensschäden.Properties.Appearance.Options.UseTextOptions = True
        Me.curVSUVermögensschäden.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSUVermögensschäden.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curVSUVermögensschäden.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.Options.UseFont = True
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curVSUVermögensschäden.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curVSUVermögensschäden.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUVermögensschäden.Properties.AutoHeight = False
        Me.curVSUVermögensschäden.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.curVSUVermögensschäden.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curVSUVermögensschäden.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curVSUVermögensschäden.Round1000 = False
        Me.curVSUVermögensschäden.ShowErrorMsg = True
        Me.curVSUVermögensschäden.ShowZeroValue = False
        Me.curVSUVermögensschäden.Size = New System.Drawing.Size(120, 25)
        Me.curVSUVermögensschäden.TabIndex = 12
        '
        'lblVSUVermögensschäden
        '
        Me.lblVSUVermögensschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVSUVermögensschäden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVSUVermögensschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVSUVermögensschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVSUVermögensschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVSUVermögensschäden.Location = New System.Drawing.Point(17, 165)
        Me.lblVSUVermögensschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVSUVermögensschäden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVSUVermögensschäden.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVSUVermögensschäden.Name = "lblVSUVermögensschäden"
        Me.lblVSUVermögensschäden.Size = New System.Drawing.Size(245, 16)
        Me.lblVSUVermögensschäden.TabIndex = 11
        Me.lblVSUVermögensschäden.Text = "Vermögensschäden"
        '
        'curVSUSachschäden
        '
        Me.curVSUSachschäden.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUSachschäden.EditValue = ""
        Me.curVSUSachschäden.Fehlermeldung = Nothing
        Me.curVSUSachschäden.HideValueByDisabling = False
        Me.curVSUSachschäden.IsError = False
        Me.curVSUSachschäden.IsPflichtfeld = False
        Me.curVSUSachschäden.IsReadOnly = False
        Me.curVSUSachschäden.KillValueByDisabling = True
        Me.curVSUSachschäden.Location = New System.Drawing.Point(337, 127)
        Me.curVSUSachschäden.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curVSUSachschäden.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curVSUSachschäden.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUSachschäden.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curVSUSachschäden.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curVSUSachschäden.Name = "curVSUSachschäden"
        Me.curVSUSachschäden.NullByDisabled = True
        Me.curVSUSachschäden.NumericFormat = "n0"
        Me.curVSUSachschäden.Precision = 0
        Me.curVSUSachschäden.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curVSUSachschäden.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUSachschäden.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curVSUSachschäden.Properties.Appearance.Options.UseFont = True
        Me.curVSUSachschäden.Properties.Appearance.Options.UseForeColor = True
        Me.curVSUSachschäden.Properties.Appearance.Options.UseTextOptions = True
        Me.curVSUSachschäden.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSUSachschäden.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUSachschäden.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSUSachschäden.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUSachschäden.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curVSUSachschäden.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curVSUSachschäden.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curVSUSachschäden.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curVSUSachschäden.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curVSUSachschäden.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUSachschäden.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUSachschäden.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curVSUSachschäden.Properties.AppearanceFocused.Options.UseFont = True
        Me.curVSUSachschäden.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curVSUSachschäden.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curVSUSachschäden.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curVSUSachschäden.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUSachschäden.Properties.AutoHeight = False
        Me.curVSUSachschäden.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.curVSUSachschäden.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curVSUSachschäden.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curVSUSachschäden.Round1000 = False
        Me.curVSUSachschäden.ShowErrorMsg = True
        Me.curVSUSachschäden.ShowZeroValue = False
        Me.curVSUSachschäden.Size = New System.Drawing.Size(120, 25)
        Me.curVSUSachschäden.TabIndex = 9
        '
        'lblVSUSachschäden
        '
        Me.lblVSUSachschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVSUSachschäden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVSUSachschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVSUSachschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVSUSachschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVSUSachschäden.Location = New System.Drawing.Point(17, 133)
        Me.lblVSUSachschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVSUSachschäden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVSUSachschäden.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVSUSachschäden.Name = "lblVSUSachschäden"
        Me.lblVSUSachschäden.Size = New System.Drawing.Size(245, 16)
        Me.lblVSUSachschäden.TabIndex = 8
        Me.lblVSUSachschäden.Text = "Sachschäden"
        '
        'ucPanelUmwelthaftpflicht
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpUSV05Klauseln)
        Me.Controls.Add(Me.grpUSV04Umweltschadensversicherung)
        Me.Controls.Add(Me.grpUSV03SonstUmweltrisiken)
        Me.Controls.Add(Me.grpUSV02Anlagen)
        Me.Controls.Add(Me.grpUSV01Versicherungsumfang)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Name = "ucPanelUmwelthaftpflicht"
        Me.Size = New System.Drawing.Size(944, 1555)
        CType(Me.infoAusschluss03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoAusschluss02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoAusschluss01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUHVSchaden01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpUSV05Klauseln, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUSV05Klauseln.ResumeLayout(False)
        Me.grpUSV05Klauseln.PerformLayout()
        CType(Me.infoUmweltKlausel04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUmweltKlausel04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUmweltKlausel03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUmweltKlausel03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUmweltKlausel02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUmweltKlausel02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUmweltKlausel01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUmweltKlausel01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optAltlastenausschluss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAltlastenausschluss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpUSV04Umweltschadensversicherung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUSV04Umweltschadensversicherung.ResumeLayout(False)
        Me.grpUSV04Umweltschadensversicherung.PerformLayout()
        CType(Me.infoUHVSchaden02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUHVSchaden02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUHVSchaden01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUSV04Umweltschadensversicherung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpUSV03SonstUmweltrisiken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUSV03SonstUmweltrisiken.ResumeLayout(False)
        Me.grpUSV03SonstUmweltrisiken.PerformLayout()
        CType(Me.curUHVSonstBeitrag01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUHVSonst01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUHVSonst01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUSV03SonstUmweltrisiken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpUSV02Anlagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUSV02Anlagen.ResumeLayout(False)
        Me.grpUSV02Anlagen.PerformLayout()
        CType(Me.infoUHVWasserBeitrag02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUHVWasserBeitrag01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUHVWasserBeitrag03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRisiko873100.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curRisiko873100Beitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRisiko873200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUSV02Anlagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUHVWasser01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curRisiko873200Beitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRisiko873200.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curUHVWasserBeitrag01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpUSV01Versicherungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUSV01Versicherungsumfang.ResumeLayout(False)
        Me.grpUSV01Versicherungsumfang.PerformLayout()
        CType(Me.info01Versicherungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbVersicherungssumme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPauschal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSUPersonenschäden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intVertragsmaximierung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curPersonenmaximierung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSUVermögensschäden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSUSachschäden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class ucAllgemeineFragenHaft
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.curFrage01_05.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curFrage01_05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curFrage01_05.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curFrage01_05.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curFrage01_05.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curFrage01_05.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curFrage01_05.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curFrage01_05.Properties.AppearanceFocused.Options.UseFont = True
        Me.curFrage01_05.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curFrage01_05.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curFrage01_05.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curFrage01_05.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curFrage01_05.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curFrage01_05.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curFrage01_05.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curFrage01_05.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curFrage01_05.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curFrage01_05.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curFrage01_05.Properties.AutoHeight = False
        Me.curFrage01_05.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curFrage01_05.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curFrage01_05.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curFrage01_05.Round1000 = False
        Me.curFrage01_05.ShowErrorMsg = True
        Me.curFrage01_05.ShowZeroValue = False
        Me.curFrage01_05.Size = New System.Drawing.Size(80, 25)
        Me.curFrage01_05.TabIndex = 16
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(501, 183)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR1.TabIndex = 17
        Me.GenLabelEUR1.Text = "€"
        '
        'perFrage01_04
        '
        Me.perFrage01_04.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perFrage01_04.EditValue = ""
        Me.perFrage01_04.Enabled = False
        Me.perFrage01_04.Fehlermeldung = Nothing
        Me.perFrage01_04.HideValueByDisabling = False
        Me.perFrage01_04.IsError = False
        Me.perFrage01_04.IsPflichtfeld = False
        Me.perFrage01_04.IsReadOnly = False
        Me.perFrage01_04.KillValueByDisabling = False
        Me.perFrage01_04.Location = New System.Drawing.Point(417, 146)
        Me.perFrage01_04.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perFrage01_04.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.perFrage01_04.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perFrage01_04.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perFrage01_04.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perFrage01_04.Name = "perFrage01_04"
        Me.perFrage01_04.NullByDisabled = True
        Me.perFrage01_04.NumericFormat = "n0"
        Me.perFrage01_04.Precision = 0
        Me.perFrage01_04.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perFrage01_04.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perFrage01_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perFrage01_04.Properties.Appearance.Options.UseFont = True
        Me.perFrage01_04.Properties.Appearance.Options.UseForeColor = True
        Me.perFrage01_04.Properties.Appearance.Options.UseTextOptions = True
        Me.perFrage01_04.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perFrage01_04.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perFrage01_04.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perFrage01_04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perFrage01_04.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perFrage01_04.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perFrage01_04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perFrage01_04.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perFrage01_04.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perFrage01_04.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perFrage01_04.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perFrage01_04.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perFrage01_04.Properties.AppearanceFocused.Options.UseFont = True
        Me.perFrage01_04.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perFrage01_04.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perFrage01_04.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perFrage01_04.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perFrage01_04.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perFrage01_04.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perFrage01_04.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perFrage01_04.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perFrage01_04.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perFrage01_04.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perFrage01_04.Properties.AutoHeight = False
        Me.perFrage01_04.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perFrage01_04.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perFrage01_04.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perFrage01_04.Round1000 = False
        Me.perFrage01_04.ShowErrorMsg = True
        Me.perFrage01_04.ShowZeroValue = False
        Me.perFrage01_04.Size = New System.Drawing.Size(80, 25)
        Me.perFrage01_04.TabIndex = 13
        '
        'suffixBS
        '
        Me.suffixBS.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBS.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixBS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBS.Location = New System.Drawing.Point(501, 151)
        Me.suffixBS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBS.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBS.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.suffixBS.Name = "suffixBS"
        Me.suffixBS.Size = New System.Drawing.Size(13, 14)
        Me.suffixBS.TabIndex = 14
        Me.suffixBS.Text = "%"
        '
        'lblFrage01_01
        '
        Me.lblFrage01_01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage01_01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage01_01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage01_01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage01_01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFrage01_01.Location = New System.Drawing.Point(17, 37)
        Me.lblFrage01_01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage01_01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage01_01.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage01_01.Name = "lblFrage01_01"
        Me.lblFrage01_01.Size = New System.Drawing.Size(329, 14)
        Me.lblFrage01_01.TabIndex = 0
        Me.lblFrage01_01.Text = "Genaue Beschreibung der Art des Betriebes/Berufes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblFrage01_06
        '
        Me.lblFrage01_06.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage01_06.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage01_06.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage01_06.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage01_06.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFrage01_06.Location = New System.Drawing.Point(105, 214)
        Me.lblFrage01_06.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage01_06.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage01_06.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage01_06.Name = "lblFrage01_06"
        Me.lblFrage01_06.Size = New System.Drawing.Size(180, 14)
        Me.lblFrage01_06.TabIndex = 18
        Me.lblFrage01_06.Text = "Art der vergebenen Arbeiten"
        '
        'lblFrage01_05
        '
        Me.lblFrage01_05.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage01_05.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage01_05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage01_05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage01_05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFrage01_05.Location = New System.Drawing.Point(105, 183)
        Me.lblFrage01_05.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage01_05.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage01_05.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage01_05.Name = "lblFrage01_05"
        Me.lblFrage01_05.Size = New System.Drawing.Size(261, 14)
        Me.lblFrage01_05.TabIndex = 15
        Me.lblFrage01_05.Text = "Auftragswert der vergebenen Leistungen"
        '
        'lblFrage01_04
        '
        Me.lblFrage01_04.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage01_04.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage01_04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage01_04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage01_04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFrage01_04.Location = New System.Drawing.Point(105, 151)
        Me.lblFrage01_04.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage01_04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage01_04.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage01_04.Name = "lblFrage01_04"
        Me.lblFrage01_04.Size = New System.Drawing.Size(283, 14)
        Me.lblFrage01_04.TabIndex = 12
        Me.lblFrage01_04.Text = "Anteil der Auftragssumme am Gesamtumsatz"
        '
        'lblFrage01_03
        '
        Me.lblFrage01_03.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage01_03.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage01_03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage01_03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage01_03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFrage01_03.Location = New System.Drawing.Point(17, 119)
        Me.lblFrage01_03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage01_03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage01_03.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage01_03.Name = "lblFrage01_03"
        Me.lblFrage01_03.Size = New System.Drawing.Size(353, 14)
        Me.lblFrage01_03.TabIndex = 9
        Me.lblFrage01_03.Text = "Beauftragt der Versicherungsnehmer Subunternehmen?"
        '
        'optFrage01_03
        '
        Me.optFrage01_03.Location = New System.Drawing.Point(417, 114)
        Me.optFrage01_03.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optFrage01_03.Name = "optFrage01_03"
        Me.optFrage01_03.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFrage01_03.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage01_03.Properties.Appearance.Options.UseBackColor = True
        Me.optFrage01_03.Properties.Appearance.Options.UseFont = True
        Me.optFrage01_03.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage01_03.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFrage01_03.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage01_03.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFrage01_03.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage01_03.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFrage01_03.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFrage01_03.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFrage01_03.Size = New System.Drawing.Size(100, 25)
        Me.optFrage01_03.TabIndex = 10
        '
        'ucAllgemeineFragenHaft
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp00aJagdhaftpflicht)
        Me.Controls.Add(Me.grp02bBoote)
        Me.Controls.Add(Me.grp01bVereinbarungenGSO)
        Me.Controls.Add(Me.grp00cVereinbarungen)
        Me.Controls.Add(Me.grp00bRisikoanschrift)
        Me.Controls.Add(Me.grp00LaufzeitZahlweise)
        Me.Controls.Add(Me.grp04Umweltrisiken)
        Me.Controls.Add(Me.grp03Produkthaftpflichtversicherung)
        Me.Controls.Add(Me.grp02Filialen)
        Me.Controls.Add(Me.grp01AllgemeineFragen)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "ucAllgemeineFragenHaft"
        Me.Size = New System.Drawing.Size(944, 1732)
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp00aJagdhaftpflicht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp00aJagdhaftpflicht.ResumeLayout(False)
        Me.grp00aJagdhaftpflicht.PerformLayout()
        CType(Me.optJagdKünftig.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optJagdBestätigung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02bBoote, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02bBoote.ResumeLayout(False)
        Me.grp02bBoote.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01bVereinbarungenGSO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01bVereinbarungenGSO.ResumeLayout(False)
        Me.grp01bVereinbarungenGSO.PerformLayout()
        CType(Me.txtVereinbarung2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVereinbarung1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp00cVereinbarungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp00cVereinbarungen.ResumeLayout(False)
        Me.grp00cVereinbarungen.PerformLayout()
        CType(Me.memoVereinbarungen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp00bRisikoanschrift, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp00bRisikoanschrift.ResumeLayout(False)
        Me.grp00bRisikoanschrift.PerformLayout()
        CType(Me.txtPLZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStrasse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp00LaufzeitZahlweise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp00LaufzeitZahlweise.ResumeLayout(False)
        Me.grp00LaufzeitZahlweise.PerformLayout()
        CType(Me.txtVertrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optVertrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optZahlweise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsende.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsende.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optVertragsdauer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsbeginn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsbeginn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04Umweltrisiken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04Umweltrisiken.ResumeLayout(False)
        Me.grp04Umweltrisiken.PerformLayout()
        CType(Me.infoFrage04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrage04_03a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFrage04_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrage04_02a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFrage04_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFrage04_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03Produkthaftpflichtversicherung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03Produkthaftpflichtversicherung.ResumeLayout(False)
        Me.grp03Produkthaftpflichtversicherung.PerformLayout()
        CType(Me.perFrage03_02a3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrage03_02a2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoFrage03_01a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrage03_02a1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFrage03_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFrage03_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02Filialen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02Filialen.ResumeLayout(False)
        Me.grp02Filialen.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01AllgemeineFragen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01AllgemeineFragen.ResumeLayout(False)
        Me.grp01AllgemeineFragen.PerformLayout()
        CType(Me.memoFrage01_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info03AntragAblehnung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoFrage01_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curFrage01_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perFrage01_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFrage01_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        '
        'curGlasSBBetrag
        '
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSBBetrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSBBetrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGlasSBBetrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGlasSBBetrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGlasSBBetrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSBBetrag.Properties.AutoHeight = False
        Me.curGlasSBBetrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curGlasSBBetrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curGlasSBBetrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGlasSBBetrag.Properties.EditFormat.FormatString = "c2"
        Me.curGlasSBBetrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGlasSBBetrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGlasSBBetrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGlasSBBetrag.Properties.ReadOnly = True
        Me.curGlasSBBetrag.Round1000 = False
        Me.curGlasSBBetrag.ShowErrorMsg = True
        Me.curGlasSBBetrag.ShowZeroValue = False
        Me.curGlasSBBetrag.Size = New System.Drawing.Size(90, 25)
        Me.curGlasSBBetrag.TabIndex = 6
        Me.curGlasSBBetrag.TabStop = False
        '
        'unitGlasSB
        '
        Me.unitGlasSB.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitGlasSB.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitGlasSB.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitGlasSB.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitGlasSB.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitGlasSB.Location = New System.Drawing.Point(649, 62)
        Me.unitGlasSB.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitGlasSB.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitGlasSB.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitGlasSB.Name = "unitGlasSB"
        Me.unitGlasSB.Size = New System.Drawing.Size(13, 14)
        Me.unitGlasSB.TabIndex = 4
        Me.unitGlasSB.Text = "%"
        '
        'lblGlasSB
        '
        Me.lblGlasSB.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasSB.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasSB.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasSB.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasSB.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGlasSB.Location = New System.Drawing.Point(565, 37)
        Me.lblGlasSB.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasSB.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasSB.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasSB.Name = "lblGlasSB"
        Me.lblGlasSB.Size = New System.Drawing.Size(69, 14)
        Me.lblGlasSB.TabIndex = 2
        Me.lblGlasSB.Text = "Rabattsatz"
        '
        'lblGlasSelbstbehalt
        '
        Me.lblGlasSelbstbehalt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasSelbstbehalt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasSelbstbehalt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasSelbstbehalt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasSelbstbehalt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGlasSelbstbehalt.Location = New System.Drawing.Point(12, 61)
        Me.lblGlasSelbstbehalt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasSelbstbehalt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasSelbstbehalt.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasSelbstbehalt.Name = "lblGlasSelbstbehalt"
        Me.lblGlasSelbstbehalt.Size = New System.Drawing.Size(183, 14)
        Me.lblGlasSelbstbehalt.TabIndex = 0
        Me.lblGlasSelbstbehalt.Text = "Selbstbehalt je Schaden"
        '
        'grpGlasVI
        '
        Me.grpGlasVI.AktivesPanel = False
        Me.grpGlasVI.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpGlasVI.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpGlasVI.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlasVI.Appearance.Options.UseBackColor = True
        Me.grpGlasVI.Appearance.Options.UseBorderColor = True
        Me.grpGlasVI.Appearance.Options.UseFont = True
        Me.grpGlasVI.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlasVI.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpGlasVI.AppearanceCaption.Options.UseFont = True
        Me.grpGlasVI.AppearanceCaption.Options.UseForeColor = True
        Me.grpGlasVI.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGlasVI.Controls.Add(Me.lblRisikozuschlag)
        Me.grpGlasVI.Controls.Add(Me.perRisikozuschlag)
        Me.grpGlasVI.Controls.Add(Me.GenLabelEUR44)
        Me.grpGlasVI.Controls.Add(Me.GenLabel2)
        Me.grpGlasVI.Controls.Add(Me.GenLabelEUR41)
        Me.grpGlasVI.Controls.Add(Me.GenLabelEUR43)
        Me.grpGlasVI.Controls.Add(Me.GenLabelEUR39)
        Me.grpGlasVI.Controls.Add(Me.GenLabelEUR38)
        Me.grpGlasVI.Controls.Add(Me.GenLabelEUR42)
        Me.grpGlasVI.Controls.Add(Me.GenLabelEUR40)
        Me.grpGlasVI.Controls.Add(Me.GenLabelEUR37)
        Me.grpGlasVI.Controls.Add(Me.GenLabelEUR36)
        Me.grpGlasVI.Controls.Add(Me.curExistenzgründernachlass)
        Me.grpGlasVI.Controls.Add(Me.LabelControl5)
        Me.grpGlasVI.Controls.Add(Me.LabelControl4)
        Me.grpGlasVI.Controls.Add(Me.curZwischensumme0b)
        Me.grpGlasVI.Controls.Add(Me.LabelControl1)
        Me.grpGlasVI.Controls.Add(Me.perExistenzgründernachlass)
        Me.grpGlasVI.Controls.Add(Me.LabelControl6)
        Me.grpGlasVI.Controls.Add(Me.curBündelnachlass)
        Me.grpGlasVI.Controls.Add(Me.perBündelnachlass)
        Me.grpGlasVI.Controls.Add(Me.curZwischensumme0a)
        Me.grpGlasVI.Controls.Add(Me.LabelControl2)
        Me.grpGlasVI.Controls.Add(Me.lblSondernachlass)
        Me.grpGlasVI.Controls.Add(Me.perSondernachlass)
        Me.grpGlasVI.Controls.Add(Me.LabelControl3)
        Me.grpGlasVI.Controls.Add(Me.lblGesamtnachlass)
        Me.grpGlasVI.Controls.Add(Me.unitSondernachlass)
        Me.grpGlasVI.Controls.Add(Me.lblZwischensumme2)
        Me.grpGlasVI.Controls.Add(Me.curSondernachlass)
        Me.grpGlasVI.Controls.Add(Me.curDauernachlass)
        Me.grpGlasVI.Controls.Add(Me.curNettobeitrag)
        Me.grpGlasVI.Controls.Add(Me.curZwischensumme2)
        Me.grpGlasVI.Controls.Add(Me.lblBruttobeitrag)
        Me.grpGlasVI.Controls.Add(Me.lblDauernachlass)
        Me.grpGlasVI.Controls.Add(Me.curBruttobeitrag)
        Me.grpGlasVI.Controls.Add(Me.lblNettobeitrag)
        Me.grpGlasVI.Controls.Add(Me.perDauernachlass)
        Me.grpGlasVI.Controls.Add(Me.unitDauernachlass)
        Me.grpGlasVI.FireScrollEventOnMouseWheel = True
        Me.grpGlasVI.Label = "Beitragsermittlung"
        Me.grpGlasVI.Location = New System.Drawing.Point(0, 1044)
        Me.grpGlasVI.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGlasVI.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGlasVI.Margin = New System.Windows.Forms.Padding(4)
        Me.grpGlasVI.Name = "grpGlasVI"
        Me.grpGlasVI.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGlasVI.Size = New System.Drawing.Size(944, 204)
        Me.grpGlasVI.TabIndex = 5
        '
        'lblRisikozuschlag
        '
        Me.lblRisikozuschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisikozuschlag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikozuschlag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikozuschlag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRisikozuschlag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRisikozuschlag.Location = New System.Drawing.Point(12, 70)
        Me.lblRisikozuschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikozuschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikozuschlag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.lblRisikozuschlag.Name = "lblRisikozuschlag"
        Me.lblRisikozuschlag.Size = New System.Drawing.Size(91, 14)
        Me.lblRisikozuschlag.TabIndex = 3
        Me.lblRisikozuschlag.Text = "Risikozuschlag"
        '
        'perRisikozuschlag
        '
        Me.perRisikozuschlag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlag.EditValue = ""
        Me.perRisikozuschlag.Fehlermeldung = Nothing
        Me.perRisikozuschlag.HideValueByDisabling = False
        Me.perRisikozuschlag.IsError = False
        Me.perRisikozuschlag.IsPflichtfeld = False
        Me.perRisikozuschlag.IsReadOnly = False
        Me.perRisikozuschlag.KillValueByDisabling = True
        Me.perRisikozuschlag.Location = New System.Drawing.Point(300, 65)
        Me.perRisikozuschlag.Margin = New System.Windows.Forms.Padding(16, 4, 4, 4)
        Me.perRisikozuschlag.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perRisikozuschlag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perRisikozuschlag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perRisikozuschlag.Name = "perRisikozuschlag"
        Me.perRisikozuschlag.NullByDisabled = True
        Me.perRisikozuschlag.NumericFormat = "n1"
        Me.perRisikozuschlag.Precision = 1
        Me.perRisikozuschlag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perRisikozuschlag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.Appearance.Options.UseFont = True
        Me.perRisikozuschlag.Properties.Appearance.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.Appearance.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perRisikozuschlag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perRisikozuschlag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceFocused.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perRisikozuschlag.Properties.AutoHeight = False
        Me.perRisikozuschlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perRisikozuschlag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perRisikozuschlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perRisikozuschlag.Round1000 = False
        Me.perRisikozuschlag.ShowErrorMsg = True
        Me.perRisikozuschlag.ShowZeroValue = False
        Me.perRisikozuschlag.Size = New System.Drawing.Size(50, 25)
        Me.perRisikozuschlag.TabIndex = 4
        Me.perRisikozuschlag.Tag = "Save"
        '
        'GenLabelEUR44
        '
        Me.GenLabelEUR44.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR44.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR44.Location = New System.Drawing.Point(909, 169)
        Me.GenLabelEUR44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR44.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR44.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR44.Name = "GenLabelEUR44"
        Me.GenLabelEUR44.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR44.TabIndex = 38
        Me.GenLabelEUR44.Text = "€"
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel2.Location = New System.Drawing.Point(354, 70)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel2.TabIndex = 5
        Me.GenLabel2.Text = "%"
        '
        'GenLabelEUR41
        '
        Me.GenLabelEUR41.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR41.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR41.Location = New System.Drawing.Point(369, 317)
        Me.GenLabelEUR41.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR41.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR41.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR41.Name = "GenLabelEUR41"
        Me.GenLabelEUR41.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR41.TabIndex = 27
        Me.GenLabelEUR41.Text = "€"
        Me.GenLabelEUR41.Visible = False
        '
        'GenLabelEUR43
        '
        Me.GenLabelEUR43.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR43.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR43.Location = New System.Drawing.Point(909, 136)
        Me.GenLabelEUR43.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR43.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR43.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR43.Name = "GenLabelEUR43"
        Me.GenLabelEUR43.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR43.TabIndex = 35
        Me.GenLabelEUR43.Text = "€"
        '
        'GenLabelEUR39
        '
        Me.GenLabelEUR39.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR39.Location = New System.Drawing.Point(369, 281)
        Me.GenLabelEUR39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR39.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR39.Name = "GenLabelEUR39"
        Me.GenLabelEUR39.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR39.TabIndex = 19
        Me.GenLabelEUR39.Text = "€"
        Me.GenLabelEUR39.Visible = False
        '
        'GenLabelEUR38
        '
        Me.GenLabelEUR38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR38.Location = New System.Drawing.Point(498, 100)
        Me.GenLabelEUR38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR38.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR38.Name = "GenLabelEUR38"
        Me.GenLabelEUR38.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR38.TabIndex = 16
        Me.GenLabelEUR38.Text = "€"
        Me.GenLabelEUR38.Visible = False
        '
        'GenLabelEUR42
        '
        Me.GenLabelEUR42.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR42.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR42.Location = New System.Drawing.Point(499, 169)
        Me.GenLabelEUR42.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR42.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR42.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR42.Name = "GenLabelEUR42"
        Me.GenLabelEUR42.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR42.TabIndex = 32
        Me.GenLabelEUR42.Text = "€"
        Me.GenLabelEUR42.Visible = False
        '
        'GenLabelEUR40
        '
        Me.GenLabelEUR40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR40.Location = New System.Drawing.Point(498, 130)
        Me.GenLabelEUR40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR40.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR40.Name = "GenLabelEUR40"
        Me.GenLabelEUR40.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR40.TabIndex = 24
        Me.GenLabelEUR40.Text = "€"
        Me.GenLabelEUR40.Visible = False
        '
        'GenLabelEUR37
        '
        Me.GenLabelEUR37.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR37.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR37.Location = New System.Drawing.Point(370, 245)
        Me.GenLabelEUR37.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR37.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR37.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR37.Name = "GenLabelEUR37"
        Me.GenLabelEUR37.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR37.TabIndex = 11
        Me.GenLabelEUR37.Text = "€"
        Me.GenLabelEUR37.Visible = False
        '
        'GenLabelEUR36
        '
        Me.GenLabelEUR36.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR36.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR36.Location = New System.Drawing.Point(370, 213)
        Me.GenLabelEUR36.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR36.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR36.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR36.Name = "GenLabelEUR36"
        Me.GenLabelEUR36.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR36.TabIndex = 8
        Me.GenLabelEUR36.Text = "€"
        Me.GenLabelEUR36.Visible = False
        '
        'curExistenzgründernachlass
        '
        Me.curExistenzgründernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curExistenzgründernachlass.EditValue = ""
        Me.curExistenzgründernachlass.Fehlermeldung = Nothing
        Me.curExistenzgründernachlass.HideValueByDisabling = False
        Me.curExistenzgründernachlass.IsError = False
        Me.curExistenzgründernachlass.IsPflichtfeld = False
        Me.curExistenzgründernachlass.IsReadOnly = True
        Me.curExistenzgründernachlass.KillValueByDisabling = True
        Me.curExistenzgründernachlass.Location = New System.Drawing.Point(374, 125)
        Me.curExistenzgründernachlass.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curExistenzgründernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curExistenzgründernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curExistenzgründernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curExistenzgründernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curExistenzgründernachlass.Name = "curExistenzgründernachlass"
        Me.curExistenzgründernachlass.NullByDisabled = True
        Me.curExistenzgründernachlass.NumericFormat = "n2"
        Me.curExistenzgründernachlass.Precision = 2
        Me.curExistenzgründernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curExistenzgründernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curExistenzgründernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curExistenzgründernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curExistenzgründernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.curExistenzgründernachlass.Properties.Appearance.Options.UseFont = True
        Me.curExistenzgründernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.curExistenzgründernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.curExistenzgründernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curExistenzgründernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curExistenzgründernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curExistenzgründernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curExistenzgründernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.curExistenzgründernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curExistenzgründernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curExistenzgründernachlass.Properties.AutoHeight = False
        Me.curExistenzgründernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curExistenzgründernachlass.Properties.DisplayFormat.FormatString = "c2"
        Me.curExistenzgründernachlass.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curExistenzgründernachlass.Properties.EditFormat.FormatString = "c2"
        Me.curExistenzgründernachlass.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curExistenzgründernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curExistenzgründernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curExistenzgründernachlass.Properties.ReadOnly = True
        Me.curExistenzgründernachlass.Round1000 = False
        Me.curExistenzgründernachlass.ShowErrorMsg = True
        Me.curExistenzgründernachlass.ShowZeroValue = False
        Me.curExistenzgründernachlass.Size = New System.Drawing.Size(120, 25)
        Me.curExistenzgründernachlass.TabIndex = 23
        Me.curExistenzgründernachlass.TabStop = False
        Me.curExistenzgründernachlass.Visible = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl5.Location = New System.Drawing.Point(12, 136)
        Me.LabelControl5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(158, 14)
        Me.LabelControl5.TabIndex = 20
        Me.LabelControl5.Text = "Existenzgründernachlass"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl4.Location = New System.Drawing.Point(12, 281)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(104, 14)
        Me.LabelControl4.TabIndex = 17
        Me.LabelControl4.Text = "Zwischensumme"
        Me.LabelControl4.Visible = False
        '
        'curZwischensumme0b
        '
        Me.curZwischensumme0b.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme0b.EditValue = ""
        Me.curZwischensumme0b.Fehlermeldung = Nothing
        Me.curZwischensumme0b.HideValueByDisabling = False
        Me.curZwischensumme0b.IsError = False
        Me.curZwischensumme0b.IsPflichtfeld = False
        Me.curZwischensumme0b.IsReadOnly = True
        Me.curZwischensumme0b.KillValueByDisabling = True
        Me.curZwischensumme0b.Location = New System.Drawing.Point(245, 276)
        Me.curZwischensumme0b.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curZwischensumme0b.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curZwischensumme0b.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme0b.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curZwischensumme0b.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curZwischensumme0b.Name = "curZwischensumme0b"
        Me.curZwischensumme0b.NullByDisabled = True
        Me.curZwischensumme0b.NumericFormat = "n2"
        Me.curZwischensumme0b.Precision = 2
        Me.curZwischensumme0b.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curZwischensumme0b.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curZwischensumme0b.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0b.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0b.Properties.Appearance.Options.UseBackColor = True
        Me.curZwischensumme0b.Properties.Appearance.Options.UseFont = True
        Me.curZwischensumme0b.Properties.Appearance.Options.UseForeColor = True
        Me.curZwischensumme0b.Properties.Appearance.Options.UseTextOptions = True
        Me.curZwischensumme0b.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme0b.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme0b.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0b.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0b.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curZwischensumme0b.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curZwischensumme0b.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curZwischensumme0b.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curZwischensumme0b.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme0b.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0b.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0b.Properties.AppearanceFocused.Options.UseFont = True
        Me.curZwischensumme0b.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme0b.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    End Sub

End Class

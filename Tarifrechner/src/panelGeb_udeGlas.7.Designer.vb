Partial Class panelGebäudeGlas
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeGlas))
        Me.chkEinschluss4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss4.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss4.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss4.Properties.AutoWidth = True
        Me.chkEinschluss4.Properties.Caption = "4. Entschädigung für künstlerisch bearbeitete Glasscheiben, -spiegel, -platten"
        Me.chkEinschluss4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss4.Size = New System.Drawing.Size(513, 19)
        Me.chkEinschluss4.TabIndex = 19
        Me.chkEinschluss4.Tag = "Save"
        '
        'chkEinschluss3
        '
        Me.chkEinschluss3.Fehlermeldung = Nothing
        Me.chkEinschluss3.IsError = False
        Me.chkEinschluss3.IsPflichtfeld = False
        Me.chkEinschluss3.KillCheckByDisabling = False
        Me.chkEinschluss3.Location = New System.Drawing.Point(7, 128)
        Me.chkEinschluss3.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEinschluss3.Name = "chkEinschluss3"
        Me.chkEinschluss3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkEinschluss3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss3.Properties.Appearance.Options.UseBackColor = True
        Me.chkEinschluss3.Properties.Appearance.Options.UseFont = True
        Me.chkEinschluss3.Properties.Appearance.Options.UseForeColor = True
        Me.chkEinschluss3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss3.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss3.Properties.AutoWidth = True
        Me.chkEinschluss3.Properties.Caption = "3. Entschädigung für Umrahmungen, Mauerwerk, Schutzeinrichtungen"
        Me.chkEinschluss3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss3.Size = New System.Drawing.Size(463, 19)
        Me.chkEinschluss3.TabIndex = 14
        Me.chkEinschluss3.Tag = "Save"
        '
        'chkEinschluss2
        '
        Me.chkEinschluss2.Fehlermeldung = Nothing
        Me.chkEinschluss2.IsError = False
        Me.chkEinschluss2.IsPflichtfeld = False
        Me.chkEinschluss2.KillCheckByDisabling = False
        Me.chkEinschluss2.Location = New System.Drawing.Point(7, 96)
        Me.chkEinschluss2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEinschluss2.Name = "chkEinschluss2"
        Me.chkEinschluss2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkEinschluss2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss2.Properties.Appearance.Options.UseBackColor = True
        Me.chkEinschluss2.Properties.Appearance.Options.UseFont = True
        Me.chkEinschluss2.Properties.Appearance.Options.UseForeColor = True
        Me.chkEinschluss2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss2.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss2.Properties.AutoWidth = True
        Me.chkEinschluss2.Properties.Caption = "2. Entschädigung für Anstriche, Malereien, Schriften, Verzierungen, Folien"
        Me.chkEinschluss2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss2.Size = New System.Drawing.Size(484, 19)
        Me.chkEinschluss2.TabIndex = 9
        Me.chkEinschluss2.Tag = "Save"
        '
        'chkEinschluss1
        '
        Me.chkEinschluss1.Fehlermeldung = Nothing
        Me.chkEinschluss1.IsError = False
        Me.chkEinschluss1.IsPflichtfeld = False
        Me.chkEinschluss1.KillCheckByDisabling = False
        Me.chkEinschluss1.Location = New System.Drawing.Point(7, 64)
        Me.chkEinschluss1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEinschluss1.Name = "chkEinschluss1"
        Me.chkEinschluss1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkEinschluss1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss1.Properties.Appearance.Options.UseBackColor = True
        Me.chkEinschluss1.Properties.Appearance.Options.UseFont = True
        Me.chkEinschluss1.Properties.Appearance.Options.UseForeColor = True
        Me.chkEinschluss1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss1.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss1.Properties.AutoWidth = True
        Me.chkEinschluss1.Properties.Caption = "1. Sonderkosten für Gerüste, Kräne, Beseitigung von Hindernissen"
        Me.chkEinschluss1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss1.Size = New System.Drawing.Size(442, 19)
        Me.chkEinschluss1.TabIndex = 1
        Me.chkEinschluss1.Tag = "Save"
        '
        'grpGlas1
        '
        Me.grpGlas1.AktivesPanel = False
        Me.grpGlas1.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpGlas1.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpGlas1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlas1.Appearance.Options.UseBackColor = True
        Me.grpGlas1.Appearance.Options.UseBorderColor = True
        Me.grpGlas1.Appearance.Options.UseFont = True
        Me.grpGlas1.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlas1.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpGlas1.AppearanceCaption.Options.UseFont = True
        Me.grpGlas1.AppearanceCaption.Options.UseForeColor = True
        Me.grpGlas1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGlas1.Controls.Add(Me.infoGlas1)
        Me.grpGlas1.Controls.Add(Me.sufCalc_GG_VSU1)
        Me.grpGlas1.Controls.Add(Me.lblCalc_GG_VSU1)
        Me.grpGlas1.Controls.Add(Me.curCalc_GG_VSU1)
        Me.grpGlas1.Controls.Add(Me.chkGlasI)
        Me.grpGlas1.Controls.Add(Me.GenLabelEUR10)
        Me.grpGlas1.Controls.Add(Me.GenLabelEUR7)
        Me.grpGlas1.Controls.Add(Me.GenLabelEUR3)
        Me.grpGlas1.Controls.Add(Me.GenLabelEUR2)
        Me.grpGlas1.Controls.Add(Me.GenLabelEUR5)
        Me.grpGlas1.Controls.Add(Me.unitBeitragsatzIII)
        Me.grpGlas1.Controls.Add(Me.curBeitragsatzI)
        Me.grpGlas1.Controls.Add(Me.curBeitragI)
        Me.grpGlas1.Controls.Add(Me.lblBeitragI)
        Me.grpGlas1.Controls.Add(Me.lblBeitragsatzI)
        Me.grpGlas1.Controls.Add(Me.chkGlasIII)
        Me.grpGlas1.Controls.Add(Me.curBeitragIII)
        Me.grpGlas1.Controls.Add(Me.bsBeitragsatzIII)
        Me.grpGlas1.Controls.Add(Me.chkGlasIV)
        Me.grpGlas1.Controls.Add(Me.intFlaecheIV)
        Me.grpGlas1.Controls.Add(Me.curBeitragsatzIV)
        Me.grpGlas1.Controls.Add(Me.lblFlaecheIV)
        Me.grpGlas1.Controls.Add(Me.curBeitragIV)
        Me.grpGlas1.Controls.Add(Me.unitFlaecheIV)
        Me.grpGlas1.FireScrollEventOnMouseWheel = True
        Me.grpGlas1.Label = "Gebäude-Glaspauschalversicherung (gemäß Ziffer 6.2)"
        Me.grpGlas1.Location = New System.Drawing.Point(0, 0)
        Me.grpGlas1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGlas1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGlas1.Margin = New System.Windows.Forms.Padding(5)
        Me.grpGlas1.Name = "grpGlas1"
        Me.grpGlas1.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGlas1.Size = New System.Drawing.Size(910, 200)
        Me.grpGlas1.TabIndex = 0
        '
        'infoGlas1
        '
        Me.infoGlas1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoGlas1.Image = CType(resources.GetObject("infoGlas1.Image"), System.Drawing.Image)
        Me.infoGlas1.Location = New System.Drawing.Point(885, 25)
        Me.infoGlas1.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGlas1.Name = "infoGlas1"
        Me.infoGlas1.Size = New System.Drawing.Size(14, 14)
        Me.infoGlas1.TabIndex = 465
        Me.infoGlas1.TabStop = False
        '
        'sufCalc_GG_VSU1
        '
        Me.sufCalc_GG_VSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufCalc_GG_VSU1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufCalc_GG_VSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufCalc_GG_VSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufCalc_GG_VSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufCalc_GG_VSU1.Location = New System.Drawing.Point(312, 41)
        Me.sufCalc_GG_VSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufCalc_GG_VSU1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufCalc_GG_VSU1.Name = "sufCalc_GG_VSU1"
        Me.sufCalc_GG_VSU1.Size = New System.Drawing.Size(8, 16)
        Me.sufCalc_GG_VSU1.TabIndex = 3
        Me.sufCalc_GG_VSU1.Text = "€"
        '
        'lblCalc_GG_VSU1
        '
        Me.lblCalc_GG_VSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_GG_VSU1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_GG_VSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_GG_VSU1.Location = New System.Drawing.Point(12, 41)
        Me.lblCalc_GG_VSU1.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_GG_VSU1.Name = "lblCalc_GG_VSU1"
        Me.lblCalc_GG_VSU1.Size = New System.Drawing.Size(195, 28)
        Me.lblCalc_GG_VSU1.TabIndex = 1
        Me.lblCalc_GG_VSU1.Text = "Gebäudeneubauwert zum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zeitpunkt de" & _
            "r Antragstellung"
        '
        'curCalc_GG_VSU1
        '
        Me.curCalc_GG_VSU1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU1.EditValue = ""
        Me.curCalc_GG_VSU1.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU1.HideValueByDisabling = True
        Me.curCalc_GG_VSU1.IsError = False
        Me.curCalc_GG_VSU1.IsPflichtfeld = False
        Me.curCalc_GG_VSU1.IsReadOnly = False
        Me.curCalc_GG_VSU1.KillValueByDisabling = False
        Me.curCalc_GG_VSU1.Location = New System.Drawing.Point(217, 36)
        Me.curCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curCalc_GG_VSU1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU1.Name = "curCalc_GG_VSU1"
        Me.curCalc_GG_VSU1.NullByDisabled = True
        Me.curCalc_GG_VSU1.NumericFormat = "n0"
        Me.curCalc_GG_VSU1.Precision = 0
        Me.curCalc_GG_VSU1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU1.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU1.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU1.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU1.Properties.AutoHeight = False
        Me.curCalc_GG_VSU1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU1.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU1.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_GG_VSU1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU1.Properties.ValidateOnEnterKey = True
        Me.curCalc_GG_VSU1.Round1000 = False
        Me.curCalc_GG_VSU1.ShowErrorMsg = True
        Me.curCalc_GG_VSU1.ShowZeroValue = False
        Me.curCalc_GG_VSU1.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU1.TabIndex = 2
        Me.curCalc_GG_VSU1.Tag = "Save"
        '
        'chkGlasI
        '
        Me.chkGlasI.Fehlermeldung = Nothing
        Me.chkGlasI.IsError = False
        Me.chkGlasI.IsPflichtfeld = False
        Me.chkGlasI.KillCheckByDisabling = False
        Me.chkGlasI.Location = New System.Drawing.Point(9, 97)
        Me.chkGlasI.Margin = New System.Windows.Forms.Padding(4, 12, 4, 4)
        Me.chkGlasI.Name = "chkGlasI"
        Me.chkGlasI.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkGlasI.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasI.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGlasI.Properties.Appearance.Options.UseBackColor = True
        Me.chkGlasI.Properties.Appearance.Options.UseFont = True
        Me.chkGlasI.Properties.Appearance.Options.UseForeColor = True
        Me.chkGlasI.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGlasI.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasI.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasI.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkGlasI.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkGlasI.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkGlasI.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkGlasI.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasI.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasI.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkGlasI.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkGlasI.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkGlasI.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkGlasI.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasI.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasI.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkGlasI.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkGlasI.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkGlasI.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkGlasI.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasI.Properties.AutoWidth = True
        Me.chkGlasI.Properties.Caption = "Verglasung des gesamten Gebäudes"
        Me.chkGlasI.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGlasI.Size = New System.Drawing.Size(256, 19)
        Me.chkGlasI.TabIndex = 4
        Me.chkGlasI.Tag = "Save"
        '
        'GenLabelEUR10
        '
        Me.GenLabelEUR10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR10.Location = New System.Drawing.Point(747, 164)
        Me.GenLabelEUR10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR10.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR10.Name = "GenLabelEUR10"
        Me.GenLabelEUR10.Size = New System.Drawing.Size(33, 16)
        Me.GenLabelEUR10.TabIndex = 22
        Me.GenLabelEUR10.Text = "€/qm"
        '
        'GenLabelEUR7
        '
        Me.GenLabelEUR7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR7.Location = New System.Drawing.Point(744, 100)
        Me.GenLabelEUR7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR7.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR7.Name = "GenLabelEUR7"
        Me.GenLabelEUR7.Size = New System.Drawing.Size(20, 16)
        Me.GenLabelEUR7.TabIndex = 7
        Me.GenLabelEUR7.Text = "‰"
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR3.Location = New System.Drawing.Point(877, 165)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR3.TabIndex = 25
        Me.GenLabelEUR3.Text = "€"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR2.Location = New System.Drawing.Point(877, 132)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR2.TabIndex = 15
        Me.GenLabelEUR2.Text = "€"
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR5.Location = New System.Drawing.Point(877, 100)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR5.TabIndex = 10
        Me.GenLabelEUR5.Text = "€"
        '
        'unitBeitragsatzIII
        '
        Me.unitBeitragsatzIII.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitBeitragsatzIII.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitBeitragsatzIII.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitBeitragsatzIII.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitBeitragsatzIII.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitBeitragsatzIII.Location = New System.Drawing.Point(744, 132)
        Me.unitBeitragsatzIII.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitBeitragsatzIII.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitBeitragsatzIII.Margin = New System.Windows.Forms.Padding(4)
        Me.unitBeitragsatzIII.Name = "unitBeitragsatzIII"
        Me.unitBeitragsatzIII.Size = New System.Drawing.Size(19, 17)
        Me.unitBeitragsatzIII.TabIndex = 13
        Me.unitBeitragsatzIII.Text = "‰"
        '
        'curBeitragsatzI
        '
        Me.curBeitragsatzI.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragsatzI.EditValue = ""
        Me.curBeitragsatzI.Fehlermeldung = Nothing
        Me.curBeitragsatzI.HideValueByDisabling = False
        Me.curBeitragsatzI.IsError = False
        Me.curBeitragsatzI.IsPflichtfeld = False
        Me.curBeitragsatzI.IsReadOnly = True
        Me.curBeitragsatzI.KillValueByDisabling = True
        Me.curBeitragsatzI.Location = New System.Drawing.Point(675, 95)
        Me.curBeitragsatzI.Margin = New System.Windows.Forms.Padding(4)
        Me.curBeitragsatzI.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragsatzI.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragsatzI.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragsatzI.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragsatzI.Name = "curBeitragsatzI"
        Me.curBeitragsatzI.NullByDisabled = True
        Me.curBeitragsatzI.NumericFormat = "n2"
        Me.curBeitragsatzI.Precision = 2
        Me.curBeitragsatzI.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragsatzI.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBeitragsatzI.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragsatzI.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragsatzI.Properties.Appearance.Options.UseBackColor = True
        Me.curBeitragsatzI.Properties.Appearance.Options.UseFont = True
        Me.curBeitragsatzI.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragsatzI.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragsatzI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragsatzI.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragsatzI.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragsatzI.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragsatzI.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragsatzI.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragsatzI.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragsatzI.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragsatzI.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragsatzI.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragsatzI.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragsatzI.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragsatzI.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragsatzI.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragsatzI.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragsatzI.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragsatzI.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragsatzI.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragsatzI.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragsatzI.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragsatzI.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragsatzI.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragsatzI.Properties.AutoHeight = False
        Me.curBeitragsatzI.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitragsatzI.Properties.DisplayFormat.FormatString = "c2"
        Me.curBeitragsatzI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBeitragsatzI.Properties.EditFormat.FormatString = "c2"
        Me.curBeitragsatzI.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBeitragsatzI.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragsatzI.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragsatzI.Properties.ReadOnly = True
        Me.curBeitragsatzI.Round1000 = False
        Me.curBeitragsatzI.ShowErrorMsg = True
        Me.curBeitragsatzI.ShowZeroValue = False
        Me.curBeitragsatzI.Size = New System.Drawing.Size(65, 25)
        Me.curBeitragsatzI.TabIndex = 6
    End Sub

End Class

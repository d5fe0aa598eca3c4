Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        'lblED2SKerfuellt
        Me.lblED2SKerfuellt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2SKerfuellt.Name = "lblED2SKerfuellt"
        Me.lblED2SKerfuellt.Size = New System.Drawing.Size(159, 14)
        Me.lblED2SKerfuellt.TabIndex = 5
        Me.lblED2SKerfuellt.Text = "Sicherungsklasse erfüllt"
        'lblED2Lageplan
        Me.lblED2Lageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED2Lageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2Lageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2Lageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED2Lageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2Lageplan.Location = New System.Drawing.Point(467, 70)
        Me.lblED2Lageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2Lageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2Lageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2Lageplan.Name = "lblED2Lageplan"
        Me.lblED2Lageplan.Size = New System.Drawing.Size(60, 14)
        Me.lblED2Lageplan.TabIndex = 4
        Me.lblED2Lageplan.Text = "Lageplan"
        'lblED2Anforderungen
        Me.lblED2Anforderungen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED2Anforderungen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2Anforderungen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2Anforderungen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED2Anforderungen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2Anforderungen.Location = New System.Drawing.Point(135, 70)
        Me.lblED2Anforderungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2Anforderungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2Anforderungen.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2Anforderungen.Name = "lblED2Anforderungen"
        Me.lblED2Anforderungen.Size = New System.Drawing.Size(98, 14)
        Me.lblED2Anforderungen.TabIndex = 3
        Me.lblED2Anforderungen.Text = "Anforderungen"
        'lblED2Sicherungsobjekt
        Me.lblED2Sicherungsobjekt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED2Sicherungsobjekt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2Sicherungsobjekt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2Sicherungsobjekt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED2Sicherungsobjekt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2Sicherungsobjekt.Location = New System.Drawing.Point(12, 70)
        Me.lblED2Sicherungsobjekt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2Sicherungsobjekt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2Sicherungsobjekt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2Sicherungsobjekt.Name = "lblED2Sicherungsobjekt"
        Me.lblED2Sicherungsobjekt.Size = New System.Drawing.Size(115, 14)
        Me.lblED2Sicherungsobjekt.TabIndex = 2
        Me.lblED2Sicherungsobjekt.Text = "Sicherungsobjekt"
        'txtED2AnzahlGesamt
        Me.txtED2AnzahlGesamt.Fehlermeldung = Nothing
        Me.txtED2AnzahlGesamt.HideValueByDisabling = True
        Me.txtED2AnzahlGesamt.IsError = False
        Me.txtED2AnzahlGesamt.IsPflichtfeld = False
        Me.txtED2AnzahlGesamt.IsReadOnly = False
        Me.txtED2AnzahlGesamt.KillValueByDisabling = False
        Me.txtED2AnzahlGesamt.Location = New System.Drawing.Point(467, 32)
        Me.txtED2AnzahlGesamt.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtED2AnzahlGesamt.Name = "txtED2AnzahlGesamt"
        Me.txtED2AnzahlGesamt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2AnzahlGesamt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2AnzahlGesamt.Properties.Appearance.Options.UseFont = True
        Me.txtED2AnzahlGesamt.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2AnzahlGesamt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2AnzahlGesamt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2AnzahlGesamt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2AnzahlGesamt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2AnzahlGesamt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2AnzahlGesamt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2AnzahlGesamt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2AnzahlGesamt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2AnzahlGesamt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2AnzahlGesamt.Properties.AutoHeight = False
        Me.txtED2AnzahlGesamt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2AnzahlGesamt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2AnzahlGesamt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2AnzahlGesamt.Size = New System.Drawing.Size(50, 25)
        Me.txtED2AnzahlGesamt.TabIndex = 1
        'lblED2AnzahlGesamt
        Me.lblED2AnzahlGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2AnzahlGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2AnzahlGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2AnzahlGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED2AnzahlGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2AnzahlGesamt.Location = New System.Drawing.Point(12, 36)
        Me.lblED2AnzahlGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2AnzahlGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2AnzahlGesamt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2AnzahlGesamt.Name = "lblED2AnzahlGesamt"
        Me.lblED2AnzahlGesamt.Size = New System.Drawing.Size(125, 14)
        Me.lblED2AnzahlGesamt.TabIndex = 0
        Me.lblED2AnzahlGesamt.Text = "Anzahl Tore gesamt"
        'grpED_Schaufenster
        Me.grpED_Schaufenster.AktivesPanel = False
        Me.grpED_Schaufenster.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpED_Schaufenster.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpED_Schaufenster.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Schaufenster.Appearance.Options.UseBackColor = True
        Me.grpED_Schaufenster.Appearance.Options.UseBorderColor = True
        Me.grpED_Schaufenster.Appearance.Options.UseFont = True
        Me.grpED_Schaufenster.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Schaufenster.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpED_Schaufenster.AppearanceCaption.Options.UseFont = True
        Me.grpED_Schaufenster.AppearanceCaption.Options.UseForeColor = True
        Me.grpED_Schaufenster.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3_5_1)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3_5_2)
        Me.grpED_Schaufenster.Controls.Add(Me.optED3_5_SK)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3_5_Lage)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3_5_Anz)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3_2_2)
        Me.grpED_Schaufenster.Controls.Add(Me.optED3_2_SK)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3_2_Lage)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3_2_Anz)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3_3_1)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3_4_1)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3_4_2)
        Me.grpED_Schaufenster.Controls.Add(Me.optED3_4_SK)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3_4_Lage)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3_4_Anz)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3_3_2)
        Me.grpED_Schaufenster.Controls.Add(Me.optED3_3_SK)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3_3_Lage)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3_3_Anz)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3_1_2)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3_1_1)
        Me.grpED_Schaufenster.Controls.Add(Me.optED3_1_SK)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3_1_Lage)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3_1_Anz)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3BezeichnungLageplan)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3Anzahl)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3SKerfuellt)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3Lageplan)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3Anforderungen)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3Sicherungsobjekt)
        Me.grpED_Schaufenster.Controls.Add(Me.txtED3AnzahlGesamt)
        Me.grpED_Schaufenster.Controls.Add(Me.lblED3AnzahlGesamt)
        Me.grpED_Schaufenster.Label = "III. Schaufenster (einschl. Seitenscheiben)"
        Me.grpED_Schaufenster.Location = New System.Drawing.Point(0, 2301)
        Me.grpED_Schaufenster.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpED_Schaufenster.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpED_Schaufenster.Margin = New System.Windows.Forms.Padding(5)
        Me.grpED_Schaufenster.Name = "grpED_Schaufenster"
        Me.grpED_Schaufenster.Padding = New System.Windows.Forms.Padding(5)
        Me.grpED_Schaufenster.Size = New System.Drawing.Size(944, 279)
        Me.grpED_Schaufenster.TabIndex = 8
        Me.grpED_Schaufenster.UseDisabledStatePainter = False
        'lblED3_5_1
        Me.lblED3_5_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED3_5_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED3_5_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED3_5_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED3_5_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED3_5_1.Location = New System.Drawing.Point(12, 243)
        Me.lblED3_5_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED3_5_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED3_5_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED3_5_1.Name = "lblED3_5_1"
        Me.lblED3_5_1.Size = New System.Drawing.Size(88, 14)
        Me.lblED3_5_1.TabIndex = 27
        Me.lblED3_5_1.Text = "Verglasung d)"
        'lblED3_5_2
        Me.lblED3_5_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED3_5_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED3_5_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED3_5_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED3_5_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED3_5_2.Location = New System.Drawing.Point(135, 243)
        Me.lblED3_5_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED3_5_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED3_5_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED3_5_2.Name = "lblED3_5_2"
        Me.lblED3_5_2.Size = New System.Drawing.Size(196, 14)
        Me.lblED3_5_2.TabIndex = 28
        Me.lblED3_5_2.Text = "Zweitscheibe aus Polycarbonat"
        'optED3_5_SK
        Me.optED3_5_SK.Location = New System.Drawing.Point(674, 239)
        Me.optED3_5_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED3_5_SK.Name = "optED3_5_SK"
        Me.optED3_5_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED3_5_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED3_5_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED3_5_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED3_5_SK.Properties.Appearance.Options.UseFont = True
        Me.optED3_5_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED3_5_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED3_5_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED3_5_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED3_5_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED3_5_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED3_5_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED3_5_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED3_5_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED3_5_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED3_5_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED3_5_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED3_5_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED3_5_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED3_5_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED3_5_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED3_5_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED3_5_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED3_5_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED3_5_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED3_5_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED3_5_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED3_5_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED3_5_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED3_5_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED3_5_SK.TabIndex = 31
        'txtED3_5_Lage
        Me.txtED3_5_Lage.Fehlermeldung = Nothing
        Me.txtED3_5_Lage.HideValueByDisabling = True
        Me.txtED3_5_Lage.IsError = False
        Me.txtED3_5_Lage.IsPflichtfeld = False
        Me.txtED3_5_Lage.IsReadOnly = False
        Me.txtED3_5_Lage.KillValueByDisabling = False
        Me.txtED3_5_Lage.Location = New System.Drawing.Point(514, 239)
        Me.txtED3_5_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED3_5_Lage.Name = "txtED3_5_Lage"
        Me.txtED3_5_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_5_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED3_5_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED3_5_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED3_5_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED3_5_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_5_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED3_5_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED3_5_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED3_5_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED3_5_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED3_5_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED3_5_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_5_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED3_5_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED3_5_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED3_5_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED3_5_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_5_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED3_5_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED3_5_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED3_5_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED3_5_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED3_5_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED3_5_Lage.Properties.AutoHeight = False
        Me.txtED3_5_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED3_5_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED3_5_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED3_5_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED3_5_Lage.TabIndex = 30
        'txtED3_5_Anz
        Me.txtED3_5_Anz.Fehlermeldung = Nothing
        Me.txtED3_5_Anz.HideValueByDisabling = True
        Me.txtED3_5_Anz.IsError = False
        Me.txtED3_5_Anz.IsPflichtfeld = False
        Me.txtED3_5_Anz.IsReadOnly = False
        Me.txtED3_5_Anz.KillValueByDisabling = False
        Me.txtED3_5_Anz.Location = New System.Drawing.Point(467, 239)
        Me.txtED3_5_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED3_5_Anz.Name = "txtED3_5_Anz"
        Me.txtED3_5_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_5_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED3_5_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED3_5_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED3_5_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED3_5_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_5_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED3_5_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED3_5_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED3_5_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED3_5_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED3_5_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED3_5_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_5_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED3_5_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED3_5_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED3_5_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED3_5_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_5_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED3_5_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED3_5_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED3_5_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED3_5_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED3_5_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED3_5_Anz.Properties.AutoHeight = False
        Me.txtED3_5_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED3_5_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED3_5_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED3_5_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED3_5_Anz.TabIndex = 29
        'lblED3_2_2
        Me.lblED3_2_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED3_2_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED3_2_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED3_2_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED3_2_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED3_2_2.Location = New System.Drawing.Point(135, 147)
        Me.lblED3_2_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED3_2_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED3_2_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED3_2_2.Name = "lblED3_2_2"
        Me.lblED3_2_2.Size = New System.Drawing.Size(162, 14)
        Me.lblED3_2_2.TabIndex = 13
        Me.lblED3_2_2.Text = "EH-Glas Kl. EH 2 (DIN B 2) "
        'optED3_2_SK
        Me.optED3_2_SK.Location = New System.Drawing.Point(674, 143)
        Me.optED3_2_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED3_2_SK.Name = "optED3_2_SK"
        Me.optED3_2_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED3_2_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED3_2_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED3_2_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED3_2_SK.Properties.Appearance.Options.UseFont = True
        Me.optED3_2_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED3_2_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED3_2_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED3_2_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED3_2_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED3_2_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED3_2_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED3_2_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED3_2_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED3_2_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED3_2_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED3_2_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED3_2_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED3_2_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED3_2_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED3_2_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED3_2_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED3_2_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED3_2_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED3_2_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED3_2_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED3_2_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED3_2_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED3_2_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED3_2_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED3_2_SK.TabIndex = 16
        'txtED3_2_Lage
        Me.txtED3_2_Lage.Fehlermeldung = Nothing
        Me.txtED3_2_Lage.HideValueByDisabling = True
        Me.txtED3_2_Lage.IsError = False
        Me.txtED3_2_Lage.IsPflichtfeld = False
        Me.txtED3_2_Lage.IsReadOnly = False
        Me.txtED3_2_Lage.KillValueByDisabling = False
        Me.txtED3_2_Lage.Location = New System.Drawing.Point(514, 143)
        Me.txtED3_2_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED3_2_Lage.Name = "txtED3_2_Lage"
        Me.txtED3_2_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_2_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED3_2_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED3_2_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED3_2_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED3_2_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_2_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED3_2_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED3_2_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED3_2_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED3_2_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED3_2_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED3_2_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_2_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED3_2_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED3_2_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED3_2_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED3_2_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_2_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED3_2_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED3_2_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED3_2_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED3_2_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED3_2_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED3_2_Lage.Properties.AutoHeight = False
        Me.txtED3_2_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED3_2_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED3_2_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED3_2_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED3_2_Lage.TabIndex = 15
        'txtED3_2_Anz
        Me.txtED3_2_Anz.Fehlermeldung = Nothing
        Me.txtED3_2_Anz.HideValueByDisabling = True
        Me.txtED3_2_Anz.IsError = False
        Me.txtED3_2_Anz.IsPflichtfeld = False
        Me.txtED3_2_Anz.IsReadOnly = False
        Me.txtED3_2_Anz.KillValueByDisabling = False
        Me.txtED3_2_Anz.Location = New System.Drawing.Point(467, 143)
        Me.txtED3_2_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED3_2_Anz.Name = "txtED3_2_Anz"
        Me.txtED3_2_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_2_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED3_2_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED3_2_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED3_2_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED3_2_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_2_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED3_2_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED3_2_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED3_2_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED3_2_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED3_2_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED3_2_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_2_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED3_2_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED3_2_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED3_2_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED3_2_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3_2_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED3_2_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED3_2_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED3_2_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED3_2_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED3_2_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED3_2_Anz.Properties.AutoHeight = False
        Me.txtED3_2_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED3_2_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED3_2_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED3_2_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED3_2_Anz.TabIndex = 14
        'lblED3_3_1
        Me.lblED3_3_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED3_3_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED3_3_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED3_3_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED3_3_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED3_3_1.Location = New System.Drawing.Point(12, 179)
        Me.lblED3_3_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED3_3_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED3_3_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED3_3_1.Name = "lblED3_3_1"
        Me.lblED3_3_1.Size = New System.Drawing.Size(88, 14)
    End Sub

End Class

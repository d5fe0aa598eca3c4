Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'lblED3BezeichnungLageplan
        '
        Me.lblED3BezeichnungLageplan.Name = "lblED3BezeichnungLageplan"
        Me.lblED3BezeichnungLageplan.Size = New System.Drawing.Size(142, 14)
        Me.lblED3BezeichnungLageplan.TabIndex = 10
        Me.lblED3BezeichnungLageplan.Text = "Bezeichnung Lageplan"
        '
        'lblED3Anzahl
        '
        Me.lblED3Anzahl.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED3Anzahl.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED3Anzahl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED3Anzahl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED3Anzahl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED3Anzahl.Location = New System.Drawing.Point(467, 89)
        Me.lblED3Anzahl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED3Anzahl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED3Anzahl.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED3Anzahl.Name = "lblED3Anzahl"
        Me.lblED3Anzahl.Size = New System.Drawing.Size(42, 14)
        Me.lblED3Anzahl.TabIndex = 8
        Me.lblED3Anzahl.Text = "Anzahl"
        '
        'lblED3SKerfuellt
        '
        Me.lblED3SKerfuellt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED3SKerfuellt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED3SKerfuellt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED3SKerfuellt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED3SKerfuellt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED3SKerfuellt.Location = New System.Drawing.Point(674, 70)
        Me.lblED3SKerfuellt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED3SKerfuellt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED3SKerfuellt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED3SKerfuellt.Name = "lblED3SKerfuellt"
        Me.lblED3SKerfuellt.Size = New System.Drawing.Size(159, 14)
        Me.lblED3SKerfuellt.TabIndex = 5
        Me.lblED3SKerfuellt.Text = "Sicherungsklasse erfüllt"
        '
        'lblED3Lageplan
        '
        Me.lblED3Lageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED3Lageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED3Lageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED3Lageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED3Lageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED3Lageplan.Location = New System.Drawing.Point(467, 70)
        Me.lblED3Lageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED3Lageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED3Lageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED3Lageplan.Name = "lblED3Lageplan"
        Me.lblED3Lageplan.Size = New System.Drawing.Size(60, 14)
        Me.lblED3Lageplan.TabIndex = 4
        Me.lblED3Lageplan.Text = "Lageplan"
        '
        'lblED3Anforderungen
        '
        Me.lblED3Anforderungen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED3Anforderungen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED3Anforderungen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED3Anforderungen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED3Anforderungen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED3Anforderungen.Location = New System.Drawing.Point(135, 70)
        Me.lblED3Anforderungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED3Anforderungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED3Anforderungen.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED3Anforderungen.Name = "lblED3Anforderungen"
        Me.lblED3Anforderungen.Size = New System.Drawing.Size(98, 14)
        Me.lblED3Anforderungen.TabIndex = 3
        Me.lblED3Anforderungen.Text = "Anforderungen"
        '
        'lblED3Sicherungsobjekt
        '
        Me.lblED3Sicherungsobjekt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED3Sicherungsobjekt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED3Sicherungsobjekt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED3Sicherungsobjekt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED3Sicherungsobjekt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED3Sicherungsobjekt.Location = New System.Drawing.Point(12, 70)
        Me.lblED3Sicherungsobjekt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED3Sicherungsobjekt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED3Sicherungsobjekt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED3Sicherungsobjekt.Name = "lblED3Sicherungsobjekt"
        Me.lblED3Sicherungsobjekt.Size = New System.Drawing.Size(115, 14)
        Me.lblED3Sicherungsobjekt.TabIndex = 2
        Me.lblED3Sicherungsobjekt.Text = "Sicherungsobjekt"
        '
        'txtED3AnzahlGesamt
        '
        Me.txtED3AnzahlGesamt.Fehlermeldung = Nothing
        Me.txtED3AnzahlGesamt.HideValueByDisabling = True
        Me.txtED3AnzahlGesamt.IsError = False
        Me.txtED3AnzahlGesamt.IsPflichtfeld = False
        Me.txtED3AnzahlGesamt.IsReadOnly = False
        Me.txtED3AnzahlGesamt.KillValueByDisabling = False
        Me.txtED3AnzahlGesamt.Location = New System.Drawing.Point(467, 32)
        Me.txtED3AnzahlGesamt.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtED3AnzahlGesamt.Name = "txtED3AnzahlGesamt"
        Me.txtED3AnzahlGesamt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3AnzahlGesamt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED3AnzahlGesamt.Properties.Appearance.Options.UseFont = True
        Me.txtED3AnzahlGesamt.Properties.Appearance.Options.UseForeColor = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED3AnzahlGesamt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3AnzahlGesamt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED3AnzahlGesamt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED3AnzahlGesamt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3AnzahlGesamt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED3AnzahlGesamt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED3AnzahlGesamt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED3AnzahlGesamt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED3AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED3AnzahlGesamt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED3AnzahlGesamt.Properties.AutoHeight = False
        Me.txtED3AnzahlGesamt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED3AnzahlGesamt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED3AnzahlGesamt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED3AnzahlGesamt.Size = New System.Drawing.Size(50, 25)
        Me.txtED3AnzahlGesamt.TabIndex = 1
        '
        'lblED3AnzahlGesamt
        '
        Me.lblED3AnzahlGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED3AnzahlGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED3AnzahlGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED3AnzahlGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED3AnzahlGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED3AnzahlGesamt.Location = New System.Drawing.Point(12, 36)
        Me.lblED3AnzahlGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED3AnzahlGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED3AnzahlGesamt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED3AnzahlGesamt.Name = "lblED3AnzahlGesamt"
        Me.lblED3AnzahlGesamt.Size = New System.Drawing.Size(180, 14)
        Me.lblED3AnzahlGesamt.TabIndex = 0
        Me.lblED3AnzahlGesamt.Text = "Anzahl Schaufenster gesamt"
        '
        'grpED_Anderefenster
        '
        Me.grpED_Anderefenster.AktivesPanel = False
        Me.grpED_Anderefenster.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpED_Anderefenster.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpED_Anderefenster.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Anderefenster.Appearance.Options.UseBackColor = True
        Me.grpED_Anderefenster.Appearance.Options.UseBorderColor = True
        Me.grpED_Anderefenster.Appearance.Options.UseFont = True
        Me.grpED_Anderefenster.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Anderefenster.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpED_Anderefenster.AppearanceCaption.Options.UseFont = True
        Me.grpED_Anderefenster.AppearanceCaption.Options.UseForeColor = True
        Me.grpED_Anderefenster.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6_5_1)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6_5_2)
        Me.grpED_Anderefenster.Controls.Add(Me.optED6_5_SK)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6_5_Lage)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6_5_Anz)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6_2_2)
        Me.grpED_Anderefenster.Controls.Add(Me.optED6_2_SK)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6_2_Lage)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6_2_Anz)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6_3_1)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6_4_1)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6_4_2)
        Me.grpED_Anderefenster.Controls.Add(Me.optED6_4_SK)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6_4_Lage)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6_4_Anz)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6_3_2)
        Me.grpED_Anderefenster.Controls.Add(Me.optED6_3_SK)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6_3_Lage)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6_3_Anz)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6_1_2)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6_1_1)
        Me.grpED_Anderefenster.Controls.Add(Me.optED6_1_SK)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6_1_Lage)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6_1_Anz)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6BezeichnungLageplan)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6Anzahl)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6SKerfuellt)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6Lageplan)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6Anforderungen)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6Sicherungsobjekt)
        Me.grpED_Anderefenster.Controls.Add(Me.txtED6AnzahlGesamt)
        Me.grpED_Anderefenster.Controls.Add(Me.lblED6AnzahlGesamt)
        Me.grpED_Anderefenster.Label = "VI. Andere Fenster"
        Me.grpED_Anderefenster.Location = New System.Drawing.Point(0, 2993)
        Me.grpED_Anderefenster.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpED_Anderefenster.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpED_Anderefenster.Margin = New System.Windows.Forms.Padding(5)
        Me.grpED_Anderefenster.Name = "grpED_Anderefenster"
        Me.grpED_Anderefenster.Padding = New System.Windows.Forms.Padding(5)
        Me.grpED_Anderefenster.Size = New System.Drawing.Size(944, 309)
        Me.grpED_Anderefenster.TabIndex = 10
        Me.grpED_Anderefenster.UseDisabledStatePainter = False
        '
        'lblED6_5_1
        '
        Me.lblED6_5_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6_5_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6_5_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED6_5_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED6_5_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED6_5_1.Location = New System.Drawing.Point(12, 243)
        Me.lblED6_5_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6_5_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6_5_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6_5_1.Name = "lblED6_5_1"
        Me.lblED6_5_1.Size = New System.Drawing.Size(75, 14)
        Me.lblED6_5_1.TabIndex = 27
        Me.lblED6_5_1.Text = "Verschlüsse"
        '
        'lblED6_5_2
        '
        Me.lblED6_5_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6_5_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6_5_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED6_5_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED6_5_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED6_5_2.Location = New System.Drawing.Point(135, 243)
        Me.lblED6_5_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6_5_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6_5_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6_5_2.Name = "lblED6_5_2"
        Me.lblED6_5_2.Size = New System.Drawing.Size(304, 56)
        Me.lblED6_5_2.TabIndex = 28
        Me.lblED6_5_2.Text = "Absperrbare Aufbruchsperre an jeder Band- und " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Griffseite (nicht erforderlich bei vorhandenem im " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mauerwerk verankertem Gitter, Metall-/Holzroll" & _
            "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "laden) oder Sicherung gegen Hochheben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'optED6_5_SK
        '
        Me.optED6_5_SK.Location = New System.Drawing.Point(674, 239)
        Me.optED6_5_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED6_5_SK.Name = "optED6_5_SK"
        Me.optED6_5_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED6_5_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_5_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED6_5_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED6_5_SK.Properties.Appearance.Options.UseFont = True
        Me.optED6_5_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED6_5_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED6_5_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED6_5_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_5_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED6_5_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED6_5_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED6_5_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED6_5_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED6_5_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_5_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED6_5_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED6_5_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED6_5_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED6_5_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED6_5_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_5_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED6_5_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED6_5_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED6_5_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED6_5_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED6_5_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED6_5_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED6_5_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED6_5_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED6_5_SK.TabIndex = 31
        '
        'txtED6_5_Lage
        '
        Me.txtED6_5_Lage.Fehlermeldung = Nothing
        Me.txtED6_5_Lage.HideValueByDisabling = True
        Me.txtED6_5_Lage.IsError = False
        Me.txtED6_5_Lage.IsPflichtfeld = False
        Me.txtED6_5_Lage.IsReadOnly = False
        Me.txtED6_5_Lage.KillValueByDisabling = False
        Me.txtED6_5_Lage.Location = New System.Drawing.Point(514, 239)
        Me.txtED6_5_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED6_5_Lage.Name = "txtED6_5_Lage"
        Me.txtED6_5_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_5_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6_5_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED6_5_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6_5_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_5_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_5_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6_5_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6_5_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6_5_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6_5_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6_5_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED6_5_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_5_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6_5_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6_5_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED6_5_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_5_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_5_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6_5_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6_5_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6_5_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6_5_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6_5_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED6_5_Lage.Properties.AutoHeight = False
        Me.txtED6_5_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED6_5_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6_5_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6_5_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED6_5_Lage.TabIndex = 30
        '
        'txtED6_5_Anz
        '
        Me.txtED6_5_Anz.Fehlermeldung = Nothing
        Me.txtED6_5_Anz.HideValueByDisabling = True
        Me.txtED6_5_Anz.IsError = False
        Me.txtED6_5_Anz.IsPflichtfeld = False
        Me.txtED6_5_Anz.IsReadOnly = False
        Me.txtED6_5_Anz.KillValueByDisabling = False
        Me.txtED6_5_Anz.Location = New System.Drawing.Point(467, 239)
        Me.txtED6_5_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED6_5_Anz.Name = "txtED6_5_Anz"
        Me.txtED6_5_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_5_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6_5_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED6_5_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6_5_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_5_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_5_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6_5_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6_5_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6_5_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6_5_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6_5_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED6_5_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_5_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6_5_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6_5_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED6_5_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_5_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_5_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6_5_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6_5_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6_5_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6_5_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6_5_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED6_5_Anz.Properties.AutoHeight = False
        Me.txtED6_5_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED6_5_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6_5_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6_5_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED6_5_Anz.TabIndex = 29
        '
        'lblED6_2_2
        '
        Me.lblED6_2_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6_2_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6_2_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED6_2_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED6_2_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED6_2_2.Location = New System.Drawing.Point(135, 147)
        Me.lblED6_2_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6_2_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6_2_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6_2_2.Name = "lblED6_2_2"
        Me.lblED6_2_2.Size = New System.Drawing.Size(162, 14)
        Me.lblED6_2_2.TabIndex = 13
        Me.lblED6_2_2.Text = "EH-Glas Kl. EH 2 (DIN B 2) "
        '
        'optED6_2_SK
        '
        Me.optED6_2_SK.Location = New System.Drawing.Point(674, 143)
        Me.optED6_2_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED6_2_SK.Name = "optED6_2_SK"
        Me.optED6_2_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED6_2_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_2_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED6_2_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED6_2_SK.Properties.Appearance.Options.UseFont = True
        Me.optED6_2_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED6_2_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED6_2_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED6_2_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_2_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED6_2_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED6_2_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED6_2_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED6_2_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED6_2_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_2_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED6_2_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED6_2_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED6_2_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED6_2_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED6_2_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED6_2_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED6_2_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED6_2_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED6_2_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED6_2_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED6_2_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED6_2_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED6_2_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED6_2_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED6_2_SK.TabIndex = 16
        '
        'txtED6_2_Lage
        '
        Me.txtED6_2_Lage.Fehlermeldung = Nothing
        Me.txtED6_2_Lage.HideValueByDisabling = True
        Me.txtED6_2_Lage.IsError = False
        Me.txtED6_2_Lage.IsPflichtfeld = False
        Me.txtED6_2_Lage.IsReadOnly = False
        Me.txtED6_2_Lage.KillValueByDisabling = False
        Me.txtED6_2_Lage.Location = New System.Drawing.Point(514, 143)
        Me.txtED6_2_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED6_2_Lage.Name = "txtED6_2_Lage"
        Me.txtED6_2_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_2_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6_2_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED6_2_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6_2_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_2_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_2_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6_2_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6_2_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6_2_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6_2_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6_2_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED6_2_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_2_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6_2_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6_2_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED6_2_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_2_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_2_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6_2_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6_2_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6_2_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6_2_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6_2_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED6_2_Lage.Properties.AutoHeight = False
        Me.txtED6_2_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED6_2_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6_2_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6_2_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED6_2_Lage.TabIndex = 15
        '
        'txtED6_2_Anz
        '
        Me.txtED6_2_Anz.Fehlermeldung = Nothing
        Me.txtED6_2_Anz.HideValueByDisabling = True
        Me.txtED6_2_Anz.IsError = False
        Me.txtED6_2_Anz.IsPflichtfeld = False
        Me.txtED6_2_Anz.IsReadOnly = False
        Me.txtED6_2_Anz.KillValueByDisabling = False
        Me.txtED6_2_Anz.Location = New System.Drawing.Point(467, 143)
        Me.txtED6_2_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED6_2_Anz.Name = "txtED6_2_Anz"
        Me.txtED6_2_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_2_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6_2_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED6_2_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6_2_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_2_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_2_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6_2_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6_2_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6_2_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6_2_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6_2_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED6_2_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_2_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6_2_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6_2_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED6_2_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))

    End Sub

End Class

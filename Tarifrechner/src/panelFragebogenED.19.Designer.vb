Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.txtED6_1_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6_1_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6_1_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6_1_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6_1_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6_1_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6_1_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6_1_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED6_1_Anz.Properties.AutoHeight = False
        Me.txtED6_1_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED6_1_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6_1_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6_1_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED6_1_Anz.TabIndex = 9
        '
        'lblED6BezeichnungLageplan
        '
        Me.lblED6BezeichnungLageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6BezeichnungLageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6BezeichnungLageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED6BezeichnungLageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED6BezeichnungLageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED6BezeichnungLageplan.Location = New System.Drawing.Point(514, 89)
        Me.lblED6BezeichnungLageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6BezeichnungLageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6BezeichnungLageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6BezeichnungLageplan.Name = "lblED6BezeichnungLageplan"
        Me.lblED6BezeichnungLageplan.Size = New System.Drawing.Size(142, 14)
        Me.lblED6BezeichnungLageplan.TabIndex = 10
        Me.lblED6BezeichnungLageplan.Text = "Bezeichnung Lageplan"
        '
        'lblED6Anzahl
        '
        Me.lblED6Anzahl.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6Anzahl.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6Anzahl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED6Anzahl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED6Anzahl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED6Anzahl.Location = New System.Drawing.Point(467, 89)
        Me.lblED6Anzahl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6Anzahl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6Anzahl.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6Anzahl.Name = "lblED6Anzahl"
        Me.lblED6Anzahl.Size = New System.Drawing.Size(42, 14)
        Me.lblED6Anzahl.TabIndex = 8
        Me.lblED6Anzahl.Text = "Anzahl"
        '
        'lblED6SKerfuellt
        '
        Me.lblED6SKerfuellt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED6SKerfuellt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6SKerfuellt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED6SKerfuellt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED6SKerfuellt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED6SKerfuellt.Location = New System.Drawing.Point(674, 70)
        Me.lblED6SKerfuellt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6SKerfuellt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6SKerfuellt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6SKerfuellt.Name = "lblED6SKerfuellt"
        Me.lblED6SKerfuellt.Size = New System.Drawing.Size(159, 14)
        Me.lblED6SKerfuellt.TabIndex = 5
        Me.lblED6SKerfuellt.Text = "Sicherungsklasse erfüllt"
        '
        'lblED6Lageplan
        '
        Me.lblED6Lageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED6Lageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6Lageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED6Lageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED6Lageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED6Lageplan.Location = New System.Drawing.Point(467, 70)
        Me.lblED6Lageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6Lageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6Lageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6Lageplan.Name = "lblED6Lageplan"
        Me.lblED6Lageplan.Size = New System.Drawing.Size(60, 14)
        Me.lblED6Lageplan.TabIndex = 4
        Me.lblED6Lageplan.Text = "Lageplan"
        '
        'lblED6Anforderungen
        '
        Me.lblED6Anforderungen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED6Anforderungen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6Anforderungen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED6Anforderungen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED6Anforderungen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED6Anforderungen.Location = New System.Drawing.Point(135, 70)
        Me.lblED6Anforderungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6Anforderungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6Anforderungen.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6Anforderungen.Name = "lblED6Anforderungen"
        Me.lblED6Anforderungen.Size = New System.Drawing.Size(98, 14)
        Me.lblED6Anforderungen.TabIndex = 3
        Me.lblED6Anforderungen.Text = "Anforderungen"
        '
        'lblED6Sicherungsobjekt
        '
        Me.lblED6Sicherungsobjekt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED6Sicherungsobjekt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6Sicherungsobjekt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED6Sicherungsobjekt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED6Sicherungsobjekt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED6Sicherungsobjekt.Location = New System.Drawing.Point(12, 70)
        Me.lblED6Sicherungsobjekt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6Sicherungsobjekt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6Sicherungsobjekt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6Sicherungsobjekt.Name = "lblED6Sicherungsobjekt"
        Me.lblED6Sicherungsobjekt.Size = New System.Drawing.Size(115, 14)
        Me.lblED6Sicherungsobjekt.TabIndex = 2
        Me.lblED6Sicherungsobjekt.Text = "Sicherungsobjekt"
        '
        'txtED6AnzahlGesamt
        '
        Me.txtED6AnzahlGesamt.Fehlermeldung = Nothing
        Me.txtED6AnzahlGesamt.HideValueByDisabling = True
        Me.txtED6AnzahlGesamt.IsError = False
        Me.txtED6AnzahlGesamt.IsPflichtfeld = False
        Me.txtED6AnzahlGesamt.IsReadOnly = False
        Me.txtED6AnzahlGesamt.KillValueByDisabling = False
        Me.txtED6AnzahlGesamt.Location = New System.Drawing.Point(467, 32)
        Me.txtED6AnzahlGesamt.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtED6AnzahlGesamt.Name = "txtED6AnzahlGesamt"
        Me.txtED6AnzahlGesamt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6AnzahlGesamt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED6AnzahlGesamt.Properties.Appearance.Options.UseFont = True
        Me.txtED6AnzahlGesamt.Properties.Appearance.Options.UseForeColor = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6AnzahlGesamt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6AnzahlGesamt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED6AnzahlGesamt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED6AnzahlGesamt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6AnzahlGesamt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED6AnzahlGesamt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED6AnzahlGesamt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED6AnzahlGesamt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED6AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED6AnzahlGesamt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED6AnzahlGesamt.Properties.AutoHeight = False
        Me.txtED6AnzahlGesamt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED6AnzahlGesamt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED6AnzahlGesamt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED6AnzahlGesamt.Size = New System.Drawing.Size(50, 25)
        Me.txtED6AnzahlGesamt.TabIndex = 1
        '
        'lblED6AnzahlGesamt
        '
        Me.lblED6AnzahlGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED6AnzahlGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED6AnzahlGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED6AnzahlGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED6AnzahlGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED6AnzahlGesamt.Location = New System.Drawing.Point(12, 36)
        Me.lblED6AnzahlGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED6AnzahlGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED6AnzahlGesamt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED6AnzahlGesamt.Name = "lblED6AnzahlGesamt"
        Me.lblED6AnzahlGesamt.Size = New System.Drawing.Size(194, 14)
        Me.lblED6AnzahlGesamt.TabIndex = 0
        Me.lblED6AnzahlGesamt.Text = "Anzahl andere Fenster gesamt"
        '
        'grpED_Lichtkuppeln
        '
        Me.grpED_Lichtkuppeln.AktivesPanel = False
        Me.grpED_Lichtkuppeln.Appearance.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpED_Lichtkuppeln.Appearance.BorderColor = Global.Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpED_Lichtkuppeln.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Lichtkuppeln.Appearance.Options.UseBackColor = True
        Me.grpED_Lichtkuppeln.Appearance.Options.UseBorderColor = True
        Me.grpED_Lichtkuppeln.Appearance.Options.UseFont = True
        Me.grpED_Lichtkuppeln.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Lichtkuppeln.AppearanceCaption.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpED_Lichtkuppeln.AppearanceCaption.Options.UseFont = True
        Me.grpED_Lichtkuppeln.AppearanceCaption.Options.UseForeColor = True
        Me.grpED_Lichtkuppeln.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpED_Lichtkuppeln.Controls.Add(Me.lblED7_1_2)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.optED7_1_SK)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.txtED7_1_Lage)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.txtED7_1_Anz)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.lblED7BezeichnungLageplan)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.lblED7Anzahl)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.lblED7SKerfuellt)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.lblED7Lageplan)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.lblED7Anforderungen)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.lblED7Sicherungsobjekt)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.txtED7AnzahlGesamt)
        Me.grpED_Lichtkuppeln.Controls.Add(Me.lblED7AnzahlGesamt)
        Me.grpED_Lichtkuppeln.Label = "VII. Lichtkuppeln"
        Me.grpED_Lichtkuppeln.Location = New System.Drawing.Point(0, 3312)
        Me.grpED_Lichtkuppeln.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpED_Lichtkuppeln.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpED_Lichtkuppeln.Margin = New System.Windows.Forms.Padding(5)
        Me.grpED_Lichtkuppeln.Name = "grpED_Lichtkuppeln"
        Me.grpED_Lichtkuppeln.Padding = New System.Windows.Forms.Padding(5)
        Me.grpED_Lichtkuppeln.Size = New System.Drawing.Size(944, 151)
        Me.grpED_Lichtkuppeln.TabIndex = 11
        Me.grpED_Lichtkuppeln.UseDisabledStatePainter = False
        '
        'lblED7_1_2
        '
        Me.lblED7_1_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED7_1_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED7_1_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED7_1_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED7_1_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED7_1_2.Location = New System.Drawing.Point(135, 115)
        Me.lblED7_1_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED7_1_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED7_1_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED7_1_2.Name = "lblED7_1_2"
        Me.lblED7_1_2.Size = New System.Drawing.Size(192, 14)
        Me.lblED7_1_2.TabIndex = 9
        Me.lblED7_1_2.Text = "Von außen nicht abschraubbar "
        '
        'optED7_1_SK
        '
        Me.optED7_1_SK.Location = New System.Drawing.Point(674, 111)
        Me.optED7_1_SK.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optED7_1_SK.Name = "optED7_1_SK"
        Me.optED7_1_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED7_1_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED7_1_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED7_1_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED7_1_SK.Properties.Appearance.Options.UseFont = True
        Me.optED7_1_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED7_1_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED7_1_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED7_1_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED7_1_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED7_1_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED7_1_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED7_1_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED7_1_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED7_1_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED7_1_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED7_1_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED7_1_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED7_1_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED7_1_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED7_1_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED7_1_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED7_1_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED7_1_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED7_1_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED7_1_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED7_1_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED7_1_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED7_1_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED7_1_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED7_1_SK.TabIndex = 12
        '
        'txtED7_1_Lage
        '
        Me.txtED7_1_Lage.Fehlermeldung = Nothing
        Me.txtED7_1_Lage.HideValueByDisabling = True
        Me.txtED7_1_Lage.IsError = False
        Me.txtED7_1_Lage.IsPflichtfeld = False
        Me.txtED7_1_Lage.IsReadOnly = False
        Me.txtED7_1_Lage.KillValueByDisabling = False
        Me.txtED7_1_Lage.Location = New System.Drawing.Point(514, 111)
        Me.txtED7_1_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED7_1_Lage.Name = "txtED7_1_Lage"
        Me.txtED7_1_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7_1_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED7_1_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED7_1_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED7_1_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED7_1_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7_1_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED7_1_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED7_1_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED7_1_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED7_1_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED7_1_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED7_1_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7_1_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED7_1_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED7_1_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED7_1_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED7_1_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7_1_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED7_1_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED7_1_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED7_1_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED7_1_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED7_1_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED7_1_Lage.Properties.AutoHeight = False
        Me.txtED7_1_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED7_1_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED7_1_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED7_1_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED7_1_Lage.TabIndex = 11
        '
        'txtED7_1_Anz
        '
        Me.txtED7_1_Anz.Fehlermeldung = Nothing
        Me.txtED7_1_Anz.HideValueByDisabling = True
        Me.txtED7_1_Anz.IsError = False
        Me.txtED7_1_Anz.IsPflichtfeld = False
        Me.txtED7_1_Anz.IsReadOnly = False
        Me.txtED7_1_Anz.KillValueByDisabling = False
        Me.txtED7_1_Anz.Location = New System.Drawing.Point(467, 111)
        Me.txtED7_1_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED7_1_Anz.Name = "txtED7_1_Anz"
        Me.txtED7_1_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7_1_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED7_1_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED7_1_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED7_1_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED7_1_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7_1_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED7_1_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED7_1_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED7_1_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED7_1_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED7_1_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED7_1_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7_1_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED7_1_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED7_1_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED7_1_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED7_1_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7_1_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED7_1_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED7_1_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED7_1_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED7_1_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED7_1_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED7_1_Anz.Properties.AutoHeight = False
        Me.txtED7_1_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED7_1_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED7_1_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED7_1_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED7_1_Anz.TabIndex = 10
        '
        'lblED7BezeichnungLageplan
        '
        Me.lblED7BezeichnungLageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED7BezeichnungLageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED7BezeichnungLageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED7BezeichnungLageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED7BezeichnungLageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED7BezeichnungLageplan.Location = New System.Drawing.Point(514, 89)
        Me.lblED7BezeichnungLageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED7BezeichnungLageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED7BezeichnungLageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED7BezeichnungLageplan.Name = "lblED7BezeichnungLageplan"
        Me.lblED7BezeichnungLageplan.Size = New System.Drawing.Size(142, 14)
        Me.lblED7BezeichnungLageplan.TabIndex = 6
        Me.lblED7BezeichnungLageplan.Text = "Bezeichnung Lageplan"
        '
        'lblED7Anzahl
        '
        Me.lblED7Anzahl.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED7Anzahl.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED7Anzahl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED7Anzahl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED7Anzahl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED7Anzahl.Location = New System.Drawing.Point(467, 89)
        Me.lblED7Anzahl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED7Anzahl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED7Anzahl.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED7Anzahl.Name = "lblED7Anzahl"
        Me.lblED7Anzahl.Size = New System.Drawing.Size(42, 14)
        Me.lblED7Anzahl.TabIndex = 5
        Me.lblED7Anzahl.Text = "Anzahl"
        '
        'lblED7SKerfuellt
        '
        Me.lblED7SKerfuellt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED7SKerfuellt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED7SKerfuellt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED7SKerfuellt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED7SKerfuellt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED7SKerfuellt.Location = New System.Drawing.Point(674, 70)
        Me.lblED7SKerfuellt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED7SKerfuellt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED7SKerfuellt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED7SKerfuellt.Name = "lblED7SKerfuellt"
        Me.lblED7SKerfuellt.Size = New System.Drawing.Size(159, 14)
        Me.lblED7SKerfuellt.TabIndex = 7
        Me.lblED7SKerfuellt.Text = "Sicherungsklasse erfüllt"
        '
        'lblED7Lageplan
        '
        Me.lblED7Lageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED7Lageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED7Lageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED7Lageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED7Lageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED7Lageplan.Location = New System.Drawing.Point(467, 70)
        Me.lblED7Lageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED7Lageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED7Lageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED7Lageplan.Name = "lblED7Lageplan"
        Me.lblED7Lageplan.Size = New System.Drawing.Size(60, 14)
        Me.lblED7Lageplan.TabIndex = 4
        Me.lblED7Lageplan.Text = "Lageplan"
        '
        'lblED7Anforderungen
        '
        Me.lblED7Anforderungen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED7Anforderungen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED7Anforderungen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED7Anforderungen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED7Anforderungen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED7Anforderungen.Location = New System.Drawing.Point(135, 70)
        Me.lblED7Anforderungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED7Anforderungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED7Anforderungen.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED7Anforderungen.Name = "lblED7Anforderungen"
        Me.lblED7Anforderungen.Size = New System.Drawing.Size(98, 14)
        Me.lblED7Anforderungen.TabIndex = 3
        Me.lblED7Anforderungen.Text = "Anforderungen"
        '
        'lblED7Sicherungsobjekt
        '
        Me.lblED7Sicherungsobjekt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED7Sicherungsobjekt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED7Sicherungsobjekt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED7Sicherungsobjekt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED7Sicherungsobjekt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED7Sicherungsobjekt.Location = New System.Drawing.Point(12, 70)
        Me.lblED7Sicherungsobjekt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED7Sicherungsobjekt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED7Sicherungsobjekt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED7Sicherungsobjekt.Name = "lblED7Sicherungsobjekt"
        Me.lblED7Sicherungsobjekt.Size = New System.Drawing.Size(115, 14)
        Me.lblED7Sicherungsobjekt.TabIndex = 2
        Me.lblED7Sicherungsobjekt.Text = "Sicherungsobjekt"
        '
        'txtED7AnzahlGesamt
        '
        Me.txtED7AnzahlGesamt.Fehlermeldung = Nothing
        Me.txtED7AnzahlGesamt.HideValueByDisabling = True
        Me.txtED7AnzahlGesamt.IsError = False
        Me.txtED7AnzahlGesamt.IsPflichtfeld = False
        Me.txtED7AnzahlGesamt.IsReadOnly = False
        Me.txtED7AnzahlGesamt.KillValueByDisabling = False
        Me.txtED7AnzahlGesamt.Location = New System.Drawing.Point(467, 32)
        Me.txtED7AnzahlGesamt.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtED7AnzahlGesamt.Name = "txtED7AnzahlGesamt"
        Me.txtED7AnzahlGesamt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7AnzahlGesamt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED7AnzahlGesamt.Properties.Appearance.Options.UseFont = True
        Me.txtED7AnzahlGesamt.Properties.Appearance.Options.UseForeColor = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED7AnzahlGesamt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7AnzahlGesamt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED7AnzahlGesamt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED7AnzahlGesamt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7AnzahlGesamt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED7AnzahlGesamt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED7AnzahlGesamt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED7AnzahlGesamt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED7AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED7AnzahlGesamt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED7AnzahlGesamt.Properties.AutoHeight = False
        Me.txtED7AnzahlGesamt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED7AnzahlGesamt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED7AnzahlGesamt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED7AnzahlGesamt.Size = New System.Drawing.Size(50, 25)
        Me.txtED7AnzahlGesamt.TabIndex = 1
        '
        'lblED7AnzahlGesamt
        '
        Me.lblED7AnzahlGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED7AnzahlGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED7AnzahlGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED7AnzahlGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblED7AnzahlGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED7AnzahlGesamt.Location = New System.Drawing.Point(12, 36)
        Me.lblED7AnzahlGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED7AnzahlGesamt.LookAndFeel.UseDefaultLookAndFeel = False
    End Sub

End Class

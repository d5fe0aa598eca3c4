Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        'lblED1BezeichnungLageplan
        '
        Me.lblED1BezeichnungLageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED1BezeichnungLageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1BezeichnungLageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1BezeichnungLageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1BezeichnungLageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1BezeichnungLageplan.Location = New System.Drawing.Point(514, 89)
        Me.lblED1BezeichnungLageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1BezeichnungLageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1BezeichnungLageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED1BezeichnungLageplan.Name = "lblED1BezeichnungLageplan"
        Me.lblED1BezeichnungLageplan.Size = New System.Drawing.Size(142, 14)
        Me.lblED1BezeichnungLageplan.TabIndex = 6
        Me.lblED1BezeichnungLageplan.Text = "Bezeichnung Lageplan"
        '
        'txtED1_3_Lage
        '
        Me.txtED1_3_Lage.Fehlermeldung = Nothing
        Me.txtED1_3_Lage.HideValueByDisabling = True
        Me.txtED1_3_Lage.IsError = False
        Me.txtED1_3_Lage.IsPflichtfeld = False
        Me.txtED1_3_Lage.IsReadOnly = False
        Me.txtED1_3_Lage.KillValueByDisabling = False
        Me.txtED1_3_Lage.Location = New System.Drawing.Point(514, 241)
        Me.txtED1_3_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED1_3_Lage.Name = "txtED1_3_Lage"
        Me.txtED1_3_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_3_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED1_3_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED1_3_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED1_3_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_3_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_3_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED1_3_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED1_3_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED1_3_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED1_3_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED1_3_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_3_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_3_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED1_3_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED1_3_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED1_3_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_3_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_3_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED1_3_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED1_3_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED1_3_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED1_3_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED1_3_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_3_Lage.Properties.AutoHeight = False
        Me.txtED1_3_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED1_3_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED1_3_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED1_3_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED1_3_Lage.TabIndex = 11
        '
        'txtED1_3_Anz
        '
        Me.txtED1_3_Anz.Fehlermeldung = Nothing
        Me.txtED1_3_Anz.HideValueByDisabling = True
        Me.txtED1_3_Anz.IsError = False
        Me.txtED1_3_Anz.IsPflichtfeld = False
        Me.txtED1_3_Anz.IsReadOnly = False
        Me.txtED1_3_Anz.KillValueByDisabling = False
        Me.txtED1_3_Anz.Location = New System.Drawing.Point(467, 241)
        Me.txtED1_3_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED1_3_Anz.Name = "txtED1_3_Anz"
        Me.txtED1_3_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_3_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED1_3_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED1_3_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED1_3_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_3_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_3_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED1_3_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED1_3_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED1_3_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED1_3_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED1_3_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_3_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_3_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED1_3_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED1_3_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED1_3_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_3_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_3_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED1_3_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED1_3_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED1_3_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED1_3_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED1_3_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_3_Anz.Properties.AutoHeight = False
        Me.txtED1_3_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED1_3_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED1_3_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED1_3_Anz.Size = New System.Drawing.Size(42, 25)
        Me.txtED1_3_Anz.TabIndex = 10
        '
        'lblED1SKerfuellt
        '
        Me.lblED1SKerfuellt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED1SKerfuellt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1SKerfuellt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1SKerfuellt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1SKerfuellt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1SKerfuellt.Location = New System.Drawing.Point(674, 70)
        Me.lblED1SKerfuellt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1SKerfuellt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1SKerfuellt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED1SKerfuellt.Name = "lblED1SKerfuellt"
        Me.lblED1SKerfuellt.Size = New System.Drawing.Size(159, 14)
        Me.lblED1SKerfuellt.TabIndex = 7
        Me.lblED1SKerfuellt.Text = "Sicherungsklasse erfüllt"
        '
        'lblED1Anzahl
        '
        Me.lblED1Anzahl.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED1Anzahl.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1Anzahl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1Anzahl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1Anzahl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1Anzahl.Location = New System.Drawing.Point(467, 89)
        Me.lblED1Anzahl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1Anzahl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1Anzahl.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED1Anzahl.Name = "lblED1Anzahl"
        Me.lblED1Anzahl.Size = New System.Drawing.Size(42, 14)
        Me.lblED1Anzahl.TabIndex = 5
        Me.lblED1Anzahl.Text = "Anzahl"
        '
        'lblED1Lageplan
        '
        Me.lblED1Lageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED1Lageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1Lageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1Lageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1Lageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1Lageplan.Location = New System.Drawing.Point(467, 70)
        Me.lblED1Lageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1Lageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1Lageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED1Lageplan.Name = "lblED1Lageplan"
        Me.lblED1Lageplan.Size = New System.Drawing.Size(60, 14)
        Me.lblED1Lageplan.TabIndex = 4
        Me.lblED1Lageplan.Text = "Lageplan"
        '
        'lblED1Sicherungsobjekt
        '
        Me.lblED1Sicherungsobjekt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED1Sicherungsobjekt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1Sicherungsobjekt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1Sicherungsobjekt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1Sicherungsobjekt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1Sicherungsobjekt.Location = New System.Drawing.Point(12, 70)
        Me.lblED1Sicherungsobjekt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1Sicherungsobjekt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1Sicherungsobjekt.Margin = New System.Windows.Forms.Padding(10, 8, 4, 8)
        Me.lblED1Sicherungsobjekt.Name = "lblED1Sicherungsobjekt"
        Me.lblED1Sicherungsobjekt.Size = New System.Drawing.Size(115, 14)
        Me.lblED1Sicherungsobjekt.TabIndex = 2
        Me.lblED1Sicherungsobjekt.Text = "Sicherungsobjekt"
        '
        'txtED1AnzahlGesamt
        '
        Me.txtED1AnzahlGesamt.Fehlermeldung = Nothing
        Me.txtED1AnzahlGesamt.HideValueByDisabling = True
        Me.txtED1AnzahlGesamt.IsError = False
        Me.txtED1AnzahlGesamt.IsPflichtfeld = False
        Me.txtED1AnzahlGesamt.IsReadOnly = False
        Me.txtED1AnzahlGesamt.KillValueByDisabling = False
        Me.txtED1AnzahlGesamt.Location = New System.Drawing.Point(467, 32)
        Me.txtED1AnzahlGesamt.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtED1AnzahlGesamt.Name = "txtED1AnzahlGesamt"
        Me.txtED1AnzahlGesamt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1AnzahlGesamt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED1AnzahlGesamt.Properties.Appearance.Options.UseFont = True
        Me.txtED1AnzahlGesamt.Properties.Appearance.Options.UseForeColor = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1AnzahlGesamt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1AnzahlGesamt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED1AnzahlGesamt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1AnzahlGesamt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1AnzahlGesamt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED1AnzahlGesamt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1AnzahlGesamt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1AnzahlGesamt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED1AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED1AnzahlGesamt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1AnzahlGesamt.Properties.AutoHeight = False
        Me.txtED1AnzahlGesamt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED1AnzahlGesamt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED1AnzahlGesamt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED1AnzahlGesamt.Size = New System.Drawing.Size(50, 25)
        Me.txtED1AnzahlGesamt.TabIndex = 1
        '
        'lblED1Anforderungen
        '
        Me.lblED1Anforderungen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED1Anforderungen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1Anforderungen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1Anforderungen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1Anforderungen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1Anforderungen.Location = New System.Drawing.Point(135, 70)
        Me.lblED1Anforderungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1Anforderungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1Anforderungen.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.lblED1Anforderungen.Name = "lblED1Anforderungen"
        Me.lblED1Anforderungen.Size = New System.Drawing.Size(98, 14)
        Me.lblED1Anforderungen.TabIndex = 3
        Me.lblED1Anforderungen.Text = "Anforderungen"
        '
        'lblED1AnzahlGesamt
        '
        Me.lblED1AnzahlGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED1AnzahlGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1AnzahlGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1AnzahlGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1AnzahlGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1AnzahlGesamt.Location = New System.Drawing.Point(12, 36)
        Me.lblED1AnzahlGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1AnzahlGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1AnzahlGesamt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED1AnzahlGesamt.Name = "lblED1AnzahlGesamt"
        Me.lblED1AnzahlGesamt.Size = New System.Drawing.Size(133, 14)
        Me.lblED1AnzahlGesamt.TabIndex = 0
        Me.lblED1AnzahlGesamt.Text = "Anzahl Türen gesamt"
        '
        'grpED_Tore
        '
        Me.grpED_Tore.AktivesPanel = False
        Me.grpED_Tore.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpED_Tore.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpED_Tore.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Tore.Appearance.Options.UseBackColor = True
        Me.grpED_Tore.Appearance.Options.UseBorderColor = True
        Me.grpED_Tore.Appearance.Options.UseFont = True
        Me.grpED_Tore.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Tore.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpED_Tore.AppearanceCaption.Options.UseFont = True
        Me.grpED_Tore.AppearanceCaption.Options.UseForeColor = True
        Me.grpED_Tore.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpED_Tore.Controls.Add(Me.lblED2_3_2)
        Me.grpED_Tore.Controls.Add(Me.lblED2_3_1)
        Me.grpED_Tore.Controls.Add(Me.lblED2_2_2)
        Me.grpED_Tore.Controls.Add(Me.optED2_3_SK)
        Me.grpED_Tore.Controls.Add(Me.txtED2_3_Lage)
        Me.grpED_Tore.Controls.Add(Me.txtED2_3_Anz)
        Me.grpED_Tore.Controls.Add(Me.optED2_2_SK)
        Me.grpED_Tore.Controls.Add(Me.txtED2_2_Lage)
        Me.grpED_Tore.Controls.Add(Me.txtED2_2_Anz)
        Me.grpED_Tore.Controls.Add(Me.lblED2_4_1)
        Me.grpED_Tore.Controls.Add(Me.lblED2_7_1)
        Me.grpED_Tore.Controls.Add(Me.lblED2_6_1)
        Me.grpED_Tore.Controls.Add(Me.lblED2_7_2)
        Me.grpED_Tore.Controls.Add(Me.optED2_7_SK)
        Me.grpED_Tore.Controls.Add(Me.txtED2_7_Lage)
        Me.grpED_Tore.Controls.Add(Me.txtED2_7_Anz)
        Me.grpED_Tore.Controls.Add(Me.lblED2_5_1)
        Me.grpED_Tore.Controls.Add(Me.lblED2_6_2)
        Me.grpED_Tore.Controls.Add(Me.optED2_6_SK)
        Me.grpED_Tore.Controls.Add(Me.txtED2_6_Lage)
        Me.grpED_Tore.Controls.Add(Me.txtED2_6_Anz)
        Me.grpED_Tore.Controls.Add(Me.lblED2_1_2)
        Me.grpED_Tore.Controls.Add(Me.lblED2_5_2)
        Me.grpED_Tore.Controls.Add(Me.optED2_5_SK)
        Me.grpED_Tore.Controls.Add(Me.txtED2_5_Lage)
        Me.grpED_Tore.Controls.Add(Me.txtED2_5_Anz)
        Me.grpED_Tore.Controls.Add(Me.lblED2_4_2)
        Me.grpED_Tore.Controls.Add(Me.optED2_4_SK)
        Me.grpED_Tore.Controls.Add(Me.txtED2_4_Lage)
        Me.grpED_Tore.Controls.Add(Me.txtED2_4_Anz)
        Me.grpED_Tore.Controls.Add(Me.lblED2_1_1)
        Me.grpED_Tore.Controls.Add(Me.optED2_1_SK)
        Me.grpED_Tore.Controls.Add(Me.txtED2_1_Lage)
        Me.grpED_Tore.Controls.Add(Me.txtED2_1_Anz)
        Me.grpED_Tore.Controls.Add(Me.lblED2BezeichnungLageplan)
        Me.grpED_Tore.Controls.Add(Me.lblED2Anzahl)
        Me.grpED_Tore.Controls.Add(Me.lblED2SKerfuellt)
        Me.grpED_Tore.Controls.Add(Me.lblED2Lageplan)
        Me.grpED_Tore.Controls.Add(Me.lblED2Anforderungen)
        Me.grpED_Tore.Controls.Add(Me.lblED2Sicherungsobjekt)
        Me.grpED_Tore.Controls.Add(Me.txtED2AnzahlGesamt)
        Me.grpED_Tore.Controls.Add(Me.lblED2AnzahlGesamt)
        Me.grpED_Tore.Label = "II. Tore"
        Me.grpED_Tore.Location = New System.Drawing.Point(0, 1863)
        Me.grpED_Tore.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpED_Tore.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpED_Tore.Margin = New System.Windows.Forms.Padding(5)
        Me.grpED_Tore.Name = "grpED_Tore"
        Me.grpED_Tore.Padding = New System.Windows.Forms.Padding(5)
        Me.grpED_Tore.Size = New System.Drawing.Size(944, 428)
        Me.grpED_Tore.TabIndex = 7
        Me.grpED_Tore.UseDisabledStatePainter = False
        '
        'lblED2_3_2
        '
        Me.lblED2_3_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_3_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_3_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_3_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_3_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED2_3_2.Location = New System.Drawing.Point(135, 218)
        Me.lblED2_3_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_3_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_3_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_3_2.Name = "lblED2_3_2"
        Me.lblED2_3_2.Size = New System.Drawing.Size(306, 28)
        Me.lblED2_3_2.TabIndex = 18
        Me.lblED2_3_2.Text = "Aushebeschutz / von außen nicht demontierbare " & vbCrLf & "Führungsschiene"
        '
        'lblED2_3_1
        '
        Me.lblED2_3_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_3_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_3_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_3_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_3_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED2_3_1.Location = New System.Drawing.Point(12, 218)
        Me.lblED2_3_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_3_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_3_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_3_1.Name = "lblED2_3_1"
        Me.lblED2_3_1.Size = New System.Drawing.Size(105, 14)
        Me.lblED2_3_1.TabIndex = 17
        Me.lblED2_3_1.Text = "Führung Torblatt"
        '
        'lblED2_2_2
        '
        Me.lblED2_2_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_2_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_2_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_2_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_2_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED2_2_2.Location = New System.Drawing.Point(135, 155)
        Me.lblED2_2_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_2_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_2_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_2_2.Name = "lblED2_2_2"
        Me.lblED2_2_2.Size = New System.Drawing.Size(295, 56)
        Me.lblED2_2_2.TabIndex = 13
        Me.lblED2_2_2.Text = "Aufgedoppeltes Torblatt aus Holz oder doppel-" & vbCrLf & "wandiges Stahltorblatt/Tor aus Metal" & _
            "lprofilen. " & vbCrLf & "Bei Glaseinsatz: EH-Glas Kl. EH 2 (DIN B 2) " & vbCrLf & "oder Gitter"
        '
        'optED2_3_SK
        '
        Me.optED2_3_SK.Location = New System.Drawing.Point(674, 214)
        Me.optED2_3_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED2_3_SK.Name = "optED2_3_SK"
        Me.optED2_3_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED2_3_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_3_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED2_3_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED2_3_SK.Properties.Appearance.Options.UseFont = True
        Me.optED2_3_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED2_3_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED2_3_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_3_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_3_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED2_3_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED2_3_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED2_3_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED2_3_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_3_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_3_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED2_3_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED2_3_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED2_3_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED2_3_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_3_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_3_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED2_3_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED2_3_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED2_3_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED2_3_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_3_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED2_3_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED2_3_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED2_3_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED2_3_SK.TabIndex = 21
        '
        'txtED2_3_Lage
        '
        Me.txtED2_3_Lage.Fehlermeldung = Nothing
        Me.txtED2_3_Lage.HideValueByDisabling = True
        Me.txtED2_3_Lage.IsError = False
        Me.txtED2_3_Lage.IsPflichtfeld = False
        Me.txtED2_3_Lage.IsReadOnly = False
        Me.txtED2_3_Lage.KillValueByDisabling = False
        Me.txtED2_3_Lage.Location = New System.Drawing.Point(514, 214)
        Me.txtED2_3_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_3_Lage.Name = "txtED2_3_Lage"
        Me.txtED2_3_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_3_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_3_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED2_3_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_3_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_3_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_3_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_3_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_3_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_3_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_3_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_3_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_3_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_3_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_3_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_3_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_3_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_3_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_3_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_3_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_3_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_3_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_3_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_3_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_3_Lage.Properties.AutoHeight = False
        Me.txtED2_3_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_3_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_3_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_3_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED2_3_Lage.TabIndex = 20
        '
        'txtED2_3_Anz
        '
        Me.txtED2_3_Anz.Fehlermeldung = Nothing
        Me.txtED2_3_Anz.HideValueByDisabling = True
        Me.txtED2_3_Anz.IsError = False
        Me.txtED2_3_Anz.IsPflichtfeld = False
        Me.txtED2_3_Anz.IsReadOnly = False
        Me.txtED2_3_Anz.KillValueByDisabling = False
        Me.txtED2_3_Anz.Location = New System.Drawing.Point(467, 214)
        Me.txtED2_3_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_3_Anz.Name = "txtED2_3_Anz"
        Me.txtED2_3_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_3_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_3_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED2_3_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_3_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_3_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_3_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_3_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_3_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_3_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_3_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_3_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_3_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_3_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_3_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_3_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_3_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_3_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_3_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_3_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_3_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_3_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_3_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_3_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_3_Anz.Properties.AutoHeight = False
        Me.txtED2_3_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_3_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_3_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_3_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED2_3_Anz.TabIndex = 19
        '
        'optED2_2_SK
        '
        Me.optED2_2_SK.Location = New System.Drawing.Point(674, 151)
        Me.optED2_2_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED2_2_SK.Name = "optED2_2_SK"
        Me.optED2_2_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED2_2_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_2_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED2_2_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED2_2_SK.Properties.Appearance.Options.UseFont = True
        Me.optED2_2_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED2_2_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED2_2_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    End Sub

End Class

Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    'Wichtig: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit Hilfe des Code-Editors ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'lblED5Sicherungsobjekt
        '
        Me.lblED5Sicherungsobjekt.Size = New System.Drawing.Size(115, 14)
        Me.lblED5Sicherungsobjekt.TabIndex = 2
        Me.lblED5Sicherungsobjekt.Text = "Sicherungsobjekt"
        '
        'txtED5AnzahlGesamt
        '
        Me.txtED5AnzahlGesamt.Fehlermeldung = Nothing
        Me.txtED5AnzahlGesamt.HideValueByDisabling = True
        Me.txtED5AnzahlGesamt.IsError = False
        Me.txtED5AnzahlGesamt.IsPflichtfeld = False
        Me.txtED5AnzahlGesamt.IsReadOnly = False
        Me.txtED5AnzahlGesamt.KillValueByDisabling = False
        Me.txtED5AnzahlGesamt.Location = New System.Drawing.Point(467, 32)
        Me.txtED5AnzahlGesamt.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtED5AnzahlGesamt.Name = "txtED5AnzahlGesamt"
        Me.txtED5AnzahlGesamt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED5AnzahlGesamt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED5AnzahlGesamt.Properties.Appearance.Options.UseFont = True
        Me.txtED5AnzahlGesamt.Properties.Appearance.Options.UseForeColor = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED5AnzahlGesamt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED5AnzahlGesamt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED5AnzahlGesamt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED5AnzahlGesamt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED5AnzahlGesamt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED5AnzahlGesamt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED5AnzahlGesamt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED5AnzahlGesamt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED5AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED5AnzahlGesamt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED5AnzahlGesamt.Properties.AutoHeight = False
        Me.txtED5AnzahlGesamt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED5AnzahlGesamt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED5AnzahlGesamt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED5AnzahlGesamt.Size = New System.Drawing.Size(50, 25)
        Me.txtED5AnzahlGesamt.TabIndex = 1
        '
        'lblED5AnzahlGesamt
        '
        Me.lblED5AnzahlGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED5AnzahlGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED5AnzahlGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED5AnzahlGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED5AnzahlGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED5AnzahlGesamt.Location = New System.Drawing.Point(12, 36)
        Me.lblED5AnzahlGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED5AnzahlGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED5AnzahlGesamt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED5AnzahlGesamt.Name = "lblED5AnzahlGesamt"
        Me.lblED5AnzahlGesamt.Size = New System.Drawing.Size(173, 14)
        Me.lblED5AnzahlGesamt.TabIndex = 0
        Me.lblED5AnzahlGesamt.Text = "Anzahl Dachfenster gesamt"
        '
        'grpED_Tueren
        '
        Me.grpED_Tueren.AktivesPanel = False
        Me.grpED_Tueren.Appearance.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpED_Tueren.Appearance.BorderColor = Global.Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpED_Tueren.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Tueren.Appearance.Options.UseBackColor = True
        Me.grpED_Tueren.Appearance.Options.UseBorderColor = True
        Me.grpED_Tueren.Appearance.Options.UseFont = True
        Me.grpED_Tueren.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Tueren.AppearanceCaption.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpED_Tueren.AppearanceCaption.Options.UseFont = True
        Me.grpED_Tueren.AppearanceCaption.Options.UseForeColor = True
        Me.grpED_Tueren.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpED_Tueren.Controls.Add(Me.lblED1_2_2)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_4_2)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_10_2)
        Me.grpED_Tueren.Controls.Add(Me.optED1_10_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_10_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_10_Anz)
        Me.grpED_Tueren.Controls.Add(Me.optED1_4_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_4_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_4_Anz)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_1_2)
        Me.grpED_Tueren.Controls.Add(Me.optED1_2_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_2_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_2_Anz)
        Me.grpED_Tueren.Controls.Add(Me.optED1_1_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_1_Lage)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_1_1)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_1_Anz)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_11_1)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_12_1)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_12_2)
        Me.grpED_Tueren.Controls.Add(Me.optED1_12_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_12_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_12_Anz)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_8_2)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_11_2)
        Me.grpED_Tueren.Controls.Add(Me.optED1_11_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_11_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_11_Anz)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_9_1)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_9_2)
        Me.grpED_Tueren.Controls.Add(Me.optED1_9_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_9_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_9_Anz)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_8_1)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_7_1)
        Me.grpED_Tueren.Controls.Add(Me.optED1_8_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_8_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_8_Anz)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_7_2)
        Me.grpED_Tueren.Controls.Add(Me.optED1_7_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_7_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_7_Anz)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_6_1)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_6_2)
        Me.grpED_Tueren.Controls.Add(Me.optED1_6_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_6_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_6_Anz)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_5_2)
        Me.grpED_Tueren.Controls.Add(Me.optED1_5_SK)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_5_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_5_Anz)
        Me.grpED_Tueren.Controls.Add(Me.optED1_3_SK)
        Me.grpED_Tueren.Controls.Add(Me.lblED1_3_2)
        Me.grpED_Tueren.Controls.Add(Me.lblED1BezeichnungLageplan)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_3_Lage)
        Me.grpED_Tueren.Controls.Add(Me.txtED1_3_Anz)
        Me.grpED_Tueren.Controls.Add(Me.lblED1SKerfuellt)
        Me.grpED_Tueren.Controls.Add(Me.lblED1Anzahl)
        Me.grpED_Tueren.Controls.Add(Me.lblED1Lageplan)
        Me.grpED_Tueren.Controls.Add(Me.lblED1Sicherungsobjekt)
        Me.grpED_Tueren.Controls.Add(Me.txtED1AnzahlGesamt)
        Me.grpED_Tueren.Controls.Add(Me.lblED1Anforderungen)
        Me.grpED_Tueren.Controls.Add(Me.lblED1AnzahlGesamt)
        Me.grpED_Tueren.Label = "I. Türen"
        Me.grpED_Tueren.Location = New System.Drawing.Point(0, 1227)
        Me.grpED_Tueren.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpED_Tueren.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpED_Tueren.Margin = New System.Windows.Forms.Padding(5)
        Me.grpED_Tueren.Name = "grpED_Tueren"
        Me.grpED_Tueren.Padding = New System.Windows.Forms.Padding(5)
        Me.grpED_Tueren.Size = New System.Drawing.Size(944, 626)
        Me.grpED_Tueren.TabIndex = 6
        Me.grpED_Tueren.UseDisabledStatePainter = False
        '
        'lblED1_2_2
        '
        Me.lblED1_2_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED1_2_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1_2_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1_2_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1_2_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1_2_2.Location = New System.Drawing.Point(135, 179)
        Me.lblED1_2_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1_2_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1_2_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED1_2_2.Name = "lblED1_2_2"
        Me.lblED1_2_2.Size = New System.Drawing.Size(316, 56)
        Me.lblED1_2_2.TabIndex = 51
        Me.lblED1_2_2.Text = "Bei Füllungs- und Wabentür: Innen aufgeschraub-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ter Stahlblechbeschlag, mind. 1,5 mm dick oder " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gitter oder Metallrollladen oder Holzrollladen, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "jeweils mit Verriegelung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblED1_4_2
        '
        Me.lblED1_4_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED1_4_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1_4_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1_4_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1_4_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1_4_2.Location = New System.Drawing.Point(135, 285)
        Me.lblED1_4_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1_4_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1_4_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED1_4_2.Name = "lblED1_4_2"
        Me.lblED1_4_2.Size = New System.Drawing.Size(267, 28)
        Me.lblED1_4_2.TabIndex = 55
        Me.lblED1_4_2.Text = "Bei Glaseinsatz: EH-Glas Kl. EH 2 (DIN B 2) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "oder Gitter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblED1_10_2
        '
        Me.lblED1_10_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED1_10_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1_10_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1_10_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1_10_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1_10_2.Location = New System.Drawing.Point(135, 518)
        Me.lblED1_10_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1_10_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1_10_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED1_10_2.Name = "lblED1_10_2"
        Me.lblED1_10_2.Size = New System.Drawing.Size(286, 28)
        Me.lblED1_10_2.TabIndex = 59
        Me.lblED1_10_2.Text = "Bei zweiflügeligen Türen: innen angebrachter " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "versperrbarer Treibriegel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'optED1_10_SK
        '
        Me.optED1_10_SK.Location = New System.Drawing.Point(674, 514)
        Me.optED1_10_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED1_10_SK.Name = "optED1_10_SK"
        Me.optED1_10_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED1_10_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED1_10_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED1_10_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED1_10_SK.Properties.Appearance.Options.UseFont = True
        Me.optED1_10_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED1_10_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED1_10_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED1_10_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED1_10_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED1_10_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED1_10_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED1_10_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED1_10_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED1_10_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED1_10_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED1_10_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED1_10_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED1_10_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED1_10_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED1_10_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED1_10_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED1_10_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED1_10_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED1_10_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED1_10_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED1_10_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED1_10_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED1_10_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED1_10_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED1_10_SK.TabIndex = 62
        '
        'txtED1_10_Lage
        '
        Me.txtED1_10_Lage.Fehlermeldung = Nothing
        Me.txtED1_10_Lage.HideValueByDisabling = True
        Me.txtED1_10_Lage.IsError = False
        Me.txtED1_10_Lage.IsPflichtfeld = False
        Me.txtED1_10_Lage.IsReadOnly = False
        Me.txtED1_10_Lage.KillValueByDisabling = False
        Me.txtED1_10_Lage.Location = New System.Drawing.Point(514, 514)
        Me.txtED1_10_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED1_10_Lage.Name = "txtED1_10_Lage"
        Me.txtED1_10_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_10_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED1_10_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED1_10_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED1_10_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_10_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_10_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED1_10_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED1_10_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED1_10_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED1_10_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED1_10_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_10_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_10_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED1_10_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED1_10_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED1_10_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_10_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_10_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED1_10_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED1_10_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED1_10_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED1_10_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED1_10_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_10_Lage.Properties.AutoHeight = False
        Me.txtED1_10_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED1_10_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED1_10_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED1_10_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED1_10_Lage.TabIndex = 61
        '
        'txtED1_10_Anz
        '
        Me.txtED1_10_Anz.Fehlermeldung = Nothing
        Me.txtED1_10_Anz.HideValueByDisabling = True
        Me.txtED1_10_Anz.IsError = False
        Me.txtED1_10_Anz.IsPflichtfeld = False
        Me.txtED1_10_Anz.IsReadOnly = False
        Me.txtED1_10_Anz.KillValueByDisabling = False
        Me.txtED1_10_Anz.Location = New System.Drawing.Point(467, 514)
        Me.txtED1_10_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED1_10_Anz.Name = "txtED1_10_Anz"
        Me.txtED1_10_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_10_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED1_10_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED1_10_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED1_10_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_10_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_10_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED1_10_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED1_10_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED1_10_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED1_10_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED1_10_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_10_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_10_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED1_10_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED1_10_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED1_10_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_10_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_10_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED1_10_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED1_10_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED1_10_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED1_10_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED1_10_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_10_Anz.Properties.AutoHeight = False
        Me.txtED1_10_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED1_10_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED1_10_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED1_10_Anz.Size = New System.Drawing.Size(42, 25)
        Me.txtED1_10_Anz.TabIndex = 60
        '
        'optED1_4_SK
        '
        Me.optED1_4_SK.Location = New System.Drawing.Point(674, 281)
        Me.optED1_4_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED1_4_SK.Name = "optED1_4_SK"
        Me.optED1_4_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED1_4_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED1_4_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED1_4_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED1_4_SK.Properties.Appearance.Options.UseFont = True
        Me.optED1_4_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED1_4_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED1_4_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED1_4_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED1_4_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED1_4_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED1_4_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED1_4_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED1_4_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED1_4_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED1_4_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED1_4_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED1_4_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED1_4_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED1_4_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED1_4_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED1_4_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED1_4_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED1_4_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED1_4_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED1_4_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED1_4_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED1_4_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED1_4_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED1_4_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED1_4_SK.TabIndex = 58
        '
        'txtED1_4_Lage
        '
        Me.txtED1_4_Lage.Fehlermeldung = Nothing
        Me.txtED1_4_Lage.HideValueByDisabling = True
        Me.txtED1_4_Lage.IsError = False
        Me.txtED1_4_Lage.IsPflichtfeld = False
        Me.txtED1_4_Lage.IsReadOnly = False
        Me.txtED1_4_Lage.KillValueByDisabling = False
        Me.txtED1_4_Lage.Location = New System.Drawing.Point(514, 281)
        Me.txtED1_4_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED1_4_Lage.Name = "txtED1_4_Lage"
        Me.txtED1_4_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_4_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED1_4_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED1_4_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED1_4_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_4_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_4_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED1_4_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED1_4_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED1_4_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED1_4_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED1_4_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_4_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_4_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED1_4_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED1_4_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED1_4_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_4_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_4_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED1_4_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED1_4_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED1_4_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED1_4_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED1_4_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_4_Lage.Properties.AutoHeight = False
        Me.txtED1_4_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED1_4_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED1_4_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED1_4_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED1_4_Lage.TabIndex = 57
        '
        'txtED1_4_Anz
        '
        Me.txtED1_4_Anz.Fehlermeldung = Nothing
        Me.txtED1_4_Anz.HideValueByDisabling = True
        Me.txtED1_4_Anz.IsError = False
        Me.txtED1_4_Anz.IsPflichtfeld = False
        Me.txtED1_4_Anz.IsReadOnly = False
        Me.txtED1_4_Anz.KillValueByDisabling = False
        Me.txtED1_4_Anz.Location = New System.Drawing.Point(467, 281)
        Me.txtED1_4_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED1_4_Anz.Name = "txtED1_4_Anz"
        Me.txtED1_4_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_4_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED1_4_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED1_4_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED1_4_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_4_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_4_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED1_4_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED1_4_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED1_4_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED1_4_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED1_4_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_4_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_4_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED1_4_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED1_4_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED1_4_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED1_4_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED1_4_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED1_4_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED1_4_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED1_4_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED1_4_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED1_4_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED1_4_Anz.Properties.AutoHeight = False
        Me.txtED1_4_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED1_4_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED1_4_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED1_4_Anz.Size = New System.Drawing.Size(42, 25)
        Me.txtED1_4_Anz.TabIndex = 56
        '
        'lblED1_1_2
        '
        Me.lblED1_1_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED1_1_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED1_1_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED1_1_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED1_1_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED1_1_2.Location = New System.Drawing.Point(135, 115)
        Me.lblED1_1_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED1_1_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED1_1_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED1_1_2.Name = "lblED1_1_2"
        Me.lblED1_1_2.Size = New System.Drawing.Size(320, 56)
        Me.lblED1_1_2.TabIndex = 47
        Me.lblED1_1_2.Text = "Bei Vollholztür: Mind. 40 mm dick oder innen auf-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "geschraubter Stallblechbeschlag mind. 1,5 mm dick " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "oder Gitter oder Metallrollladen oder Holzrollladen, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "jeweils mit Verriegelung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'optED1_2_SK
        '
        Me.optED1_2_SK.Location = New System.Drawing.Point(674, 175)
        Me.optED1_2_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED1_2_SK.Name = "optED1_2_SK"
        Me.optED1_2_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED1_2_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED1_2_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED1_2_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED1_2_SK.Properties.Appearance.Options.UseFont = True
        Me.optED1_2_SK.Properties.Appearance.Options.UseForeColor = True
    End Sub

End Class

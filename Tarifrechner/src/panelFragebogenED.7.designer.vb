Partial Class panelFragebogenED
  Inherits System.Windows.Forms.UserControl

  'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
	'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
	'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart7()
    '
    'txtED4AnzahlGesamt
    '
    Me.txtED4AnzahlGesamt.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.txtED4AnzahlGesamt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.txtED4AnzahlGesamt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED4AnzahlGesamt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.txtED4AnzahlGesamt.Properties.AppearanceFocused.Options.UseFont = True
    Me.txtED4AnzahlGesamt.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.txtED4AnzahlGesamt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.txtED4AnzahlGesamt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED4AnzahlGesamt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.txtED4AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtED4AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtED4AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.txtED4AnzahlGesamt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.txtED4AnzahlGesamt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.txtED4AnzahlGesamt.Properties.AutoHeight = False
    Me.txtED4AnzahlGesamt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtED4AnzahlGesamt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.txtED4AnzahlGesamt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.txtED4AnzahlGesamt.Size = New System.Drawing.Size(50, 25)
    Me.txtED4AnzahlGesamt.TabIndex = 1
    '
    'lblED4AnzahlGesamt
    '
    Me.lblED4AnzahlGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblED4AnzahlGesamt.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED4AnzahlGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED4AnzahlGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED4AnzahlGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED4AnzahlGesamt.Location = New System.Drawing.Point(12, 36)
    Me.lblED4AnzahlGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED4AnzahlGesamt.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED4AnzahlGesamt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED4AnzahlGesamt.Name = "lblED4AnzahlGesamt"
    Me.lblED4AnzahlGesamt.Size = New System.Drawing.Size(177, 14)
    Me.lblED4AnzahlGesamt.TabIndex = 0
    Me.lblED4AnzahlGesamt.Text = "Anzahl Kellerfenster gesamt"
    '
    'grpED_Dachfenster
    '
    Me.grpED_Dachfenster.AktivesPanel = False
    Me.grpED_Dachfenster.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
    Me.grpED_Dachfenster.Appearance.BorderColor = globalLayout.BORDER_COLOR
    Me.grpED_Dachfenster.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.grpED_Dachfenster.Appearance.Options.UseBackColor = True
    Me.grpED_Dachfenster.Appearance.Options.UseBorderColor = True
    Me.grpED_Dachfenster.Appearance.Options.UseFont = True
    Me.grpED_Dachfenster.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.grpED_Dachfenster.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
    Me.grpED_Dachfenster.AppearanceCaption.Options.UseFont = True
    Me.grpED_Dachfenster.AppearanceCaption.Options.UseForeColor = True
    Me.grpED_Dachfenster.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5_2_1)
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5_2_2)
    Me.grpED_Dachfenster.Controls.Add(Me.optED5_2_SK)
    Me.grpED_Dachfenster.Controls.Add(Me.txtED5_2_Lage)
    Me.grpED_Dachfenster.Controls.Add(Me.txtED5_2_Anz)
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5_1_2)
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5_1_1)
    Me.grpED_Dachfenster.Controls.Add(Me.optED5_1_SK)
    Me.grpED_Dachfenster.Controls.Add(Me.txtED5_1_Lage)
    Me.grpED_Dachfenster.Controls.Add(Me.txtED5_1_Anz)
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5BezeichnungLageplan)
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5Anzahl)
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5SKerfuellt)
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5Lageplan)
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5Anforderungen)
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5Sicherungsobjekt)
    Me.grpED_Dachfenster.Controls.Add(Me.txtED5AnzahlGesamt)
    Me.grpED_Dachfenster.Controls.Add(Me.lblED5AnzahlGesamt)
    Me.grpED_Dachfenster.Label = "V. Dachflächenfenster"
    Me.grpED_Dachfenster.Location = New System.Drawing.Point(0, 2800)
    Me.grpED_Dachfenster.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.grpED_Dachfenster.LookAndFeel.UseDefaultLookAndFeel = False
    Me.grpED_Dachfenster.Margin = New System.Windows.Forms.Padding(5)
    Me.grpED_Dachfenster.Name = "grpED_Dachfenster"
    Me.grpED_Dachfenster.Padding = New System.Windows.Forms.Padding(5)
    Me.grpED_Dachfenster.Size = New System.Drawing.Size(944, 183)
    Me.grpED_Dachfenster.TabIndex = 5
    Me.grpED_Dachfenster.UseDisabledStatePainter = False
    '
    'lblED5_2_1
    '
    Me.lblED5_2_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblED5_2_1.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED5_2_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED5_2_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED5_2_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED5_2_1.Location = New System.Drawing.Point(12, 147)
    Me.lblED5_2_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED5_2_1.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED5_2_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED5_2_1.Name = "lblED5_2_1"
    Me.lblED5_2_1.Size = New System.Drawing.Size(75, 14)
    Me.lblED5_2_1.TabIndex = 13
    Me.lblED5_2_1.Text = "Verschlüsse"
    '
    'lblED5_2_2
    '
    Me.lblED5_2_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblED5_2_2.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED5_2_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED5_2_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED5_2_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED5_2_2.Location = New System.Drawing.Point(135, 147)
    Me.lblED5_2_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED5_2_2.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED5_2_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED5_2_2.Name = "lblED5_2_2"
    Me.lblED5_2_2.Size = New System.Drawing.Size(286, 14)
    Me.lblED5_2_2.TabIndex = 14
    Me.lblED5_2_2.Text = "Absperrbarer Schubriegel oder Zusatzschloss"
    '
    'optED5_2_SK
    '
    Me.optED5_2_SK.Location = New System.Drawing.Point(674, 143)
    Me.optED5_2_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
    Me.optED5_2_SK.Name = "optED5_2_SK"
    Me.optED5_2_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.optED5_2_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.optED5_2_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.optED5_2_SK.Properties.Appearance.Options.UseBackColor = True
    Me.optED5_2_SK.Properties.Appearance.Options.UseFont = True
    Me.optED5_2_SK.Properties.Appearance.Options.UseForeColor = True
    Me.optED5_2_SK.Properties.Appearance.Options.UseTextOptions = True
    Me.optED5_2_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.optED5_2_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.optED5_2_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.optED5_2_SK.Properties.AppearanceDisabled.Options.UseFont = True
    Me.optED5_2_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.optED5_2_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.optED5_2_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.optED5_2_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.optED5_2_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.optED5_2_SK.Properties.AppearanceFocused.Options.UseFont = True
    Me.optED5_2_SK.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.optED5_2_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
    Me.optED5_2_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.optED5_2_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.optED5_2_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.optED5_2_SK.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.optED5_2_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.optED5_2_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.optED5_2_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.optED5_2_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
    Me.optED5_2_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
    Me.optED5_2_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.optED5_2_SK.Size = New System.Drawing.Size(260, 25)
    Me.optED5_2_SK.TabIndex = 17
    '
    'txtED5_2_Lage
    '
    Me.txtED5_2_Lage.Fehlermeldung = Nothing
    Me.txtED5_2_Lage.HideValueByDisabling = True
    Me.txtED5_2_Lage.IsError = False
    Me.txtED5_2_Lage.IsPflichtfeld = False
    Me.txtED5_2_Lage.IsReadOnly = False
    Me.txtED5_2_Lage.KillValueByDisabling = False
    Me.txtED5_2_Lage.Location = New System.Drawing.Point(514, 143)
    Me.txtED5_2_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
    Me.txtED5_2_Lage.Name = "txtED5_2_Lage"
    Me.txtED5_2_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_2_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.txtED5_2_Lage.Properties.Appearance.Options.UseFont = True
    Me.txtED5_2_Lage.Properties.Appearance.Options.UseForeColor = True
    Me.txtED5_2_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.txtED5_2_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_2_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.txtED5_2_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtED5_2_Lage.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtED5_2_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.txtED5_2_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.txtED5_2_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.txtED5_2_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_2_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.txtED5_2_Lage.Properties.AppearanceFocused.Options.UseFont = True
    Me.txtED5_2_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.txtED5_2_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.txtED5_2_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_2_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.txtED5_2_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtED5_2_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtED5_2_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.txtED5_2_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.txtED5_2_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.txtED5_2_Lage.Properties.AutoHeight = False
    Me.txtED5_2_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtED5_2_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.txtED5_2_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.txtED5_2_Lage.Size = New System.Drawing.Size(152, 25)
    Me.txtED5_2_Lage.TabIndex = 16
    '
    'txtED5_2_Anz
    '
    Me.txtED5_2_Anz.Fehlermeldung = Nothing
    Me.txtED5_2_Anz.HideValueByDisabling = True
    Me.txtED5_2_Anz.IsError = False
    Me.txtED5_2_Anz.IsPflichtfeld = False
    Me.txtED5_2_Anz.IsReadOnly = False
    Me.txtED5_2_Anz.KillValueByDisabling = False
    Me.txtED5_2_Anz.Location = New System.Drawing.Point(467, 143)
    Me.txtED5_2_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
    Me.txtED5_2_Anz.Name = "txtED5_2_Anz"
    Me.txtED5_2_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_2_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.txtED5_2_Anz.Properties.Appearance.Options.UseFont = True
    Me.txtED5_2_Anz.Properties.Appearance.Options.UseForeColor = True
    Me.txtED5_2_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.txtED5_2_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_2_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.txtED5_2_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtED5_2_Anz.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtED5_2_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.txtED5_2_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.txtED5_2_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.txtED5_2_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_2_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.txtED5_2_Anz.Properties.AppearanceFocused.Options.UseFont = True
    Me.txtED5_2_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.txtED5_2_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.txtED5_2_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_2_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.txtED5_2_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtED5_2_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtED5_2_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.txtED5_2_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.txtED5_2_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.txtED5_2_Anz.Properties.AutoHeight = False
    Me.txtED5_2_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtED5_2_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.txtED5_2_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.txtED5_2_Anz.Size = New System.Drawing.Size(43, 25)
    Me.txtED5_2_Anz.TabIndex = 15
    '
    'lblED5_1_2
    '
    Me.lblED5_1_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblED5_1_2.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED5_1_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED5_1_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED5_1_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED5_1_2.Location = New System.Drawing.Point(135, 115)
    Me.lblED5_1_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED5_1_2.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED5_1_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED5_1_2.Name = "lblED5_1_2"
    Me.lblED5_1_2.Size = New System.Drawing.Size(71, 14)
    Me.lblED5_1_2.TabIndex = 9
    Me.lblED5_1_2.Text = "Innengitter"
    '
    'lblED5_1_1
    '
    Me.lblED5_1_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblED5_1_1.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED5_1_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED5_1_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED5_1_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED5_1_1.Location = New System.Drawing.Point(12, 115)
    Me.lblED5_1_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED5_1_1.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED5_1_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED5_1_1.Name = "lblED5_1_1"
    Me.lblED5_1_1.Size = New System.Drawing.Size(71, 14)
    Me.lblED5_1_1.TabIndex = 8
    Me.lblED5_1_1.Text = "Verglasung"
    '
    'optED5_1_SK
    '
    Me.optED5_1_SK.Location = New System.Drawing.Point(674, 111)
    Me.optED5_1_SK.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
    Me.optED5_1_SK.Name = "optED5_1_SK"
    Me.optED5_1_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.optED5_1_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.optED5_1_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.optED5_1_SK.Properties.Appearance.Options.UseBackColor = True
    Me.optED5_1_SK.Properties.Appearance.Options.UseFont = True
    Me.optED5_1_SK.Properties.Appearance.Options.UseForeColor = True
    Me.optED5_1_SK.Properties.Appearance.Options.UseTextOptions = True
    Me.optED5_1_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.optED5_1_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.optED5_1_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.optED5_1_SK.Properties.AppearanceDisabled.Options.UseFont = True
    Me.optED5_1_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.optED5_1_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.optED5_1_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.optED5_1_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.optED5_1_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.optED5_1_SK.Properties.AppearanceFocused.Options.UseFont = True
    Me.optED5_1_SK.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.optED5_1_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
    Me.optED5_1_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.optED5_1_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.optED5_1_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.optED5_1_SK.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.optED5_1_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.optED5_1_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.optED5_1_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.optED5_1_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
    Me.optED5_1_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
    Me.optED5_1_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.optED5_1_SK.Size = New System.Drawing.Size(260, 25)
    Me.optED5_1_SK.TabIndex = 12
    '
    'txtED5_1_Lage
    '
    Me.txtED5_1_Lage.Fehlermeldung = Nothing
    Me.txtED5_1_Lage.HideValueByDisabling = True
    Me.txtED5_1_Lage.IsError = False
    Me.txtED5_1_Lage.IsPflichtfeld = False
    Me.txtED5_1_Lage.IsReadOnly = False
    Me.txtED5_1_Lage.KillValueByDisabling = False
    Me.txtED5_1_Lage.Location = New System.Drawing.Point(514, 111)
    Me.txtED5_1_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
    Me.txtED5_1_Lage.Name = "txtED5_1_Lage"
    Me.txtED5_1_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_1_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.txtED5_1_Lage.Properties.Appearance.Options.UseFont = True
    Me.txtED5_1_Lage.Properties.Appearance.Options.UseForeColor = True
    Me.txtED5_1_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.txtED5_1_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_1_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.txtED5_1_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtED5_1_Lage.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtED5_1_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.txtED5_1_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.txtED5_1_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.txtED5_1_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_1_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.txtED5_1_Lage.Properties.AppearanceFocused.Options.UseFont = True
    Me.txtED5_1_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.txtED5_1_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.txtED5_1_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_1_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.txtED5_1_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtED5_1_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtED5_1_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.txtED5_1_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.txtED5_1_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.txtED5_1_Lage.Properties.AutoHeight = False
    Me.txtED5_1_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtED5_1_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.txtED5_1_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.txtED5_1_Lage.Size = New System.Drawing.Size(152, 25)
    Me.txtED5_1_Lage.TabIndex = 11
    '
    'txtED5_1_Anz
    '
    Me.txtED5_1_Anz.Fehlermeldung = Nothing
    Me.txtED5_1_Anz.HideValueByDisabling = True
    Me.txtED5_1_Anz.IsError = False
    Me.txtED5_1_Anz.IsPflichtfeld = False
    Me.txtED5_1_Anz.IsReadOnly = False
    Me.txtED5_1_Anz.KillValueByDisabling = False
    Me.txtED5_1_Anz.Location = New System.Drawing.Point(467, 111)
    Me.txtED5_1_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
    Me.txtED5_1_Anz.Name = "txtED5_1_Anz"
    Me.txtED5_1_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_1_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.txtED5_1_Anz.Properties.Appearance.Options.UseFont = True
    Me.txtED5_1_Anz.Properties.Appearance.Options.UseForeColor = True
    Me.txtED5_1_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.txtED5_1_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_1_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.txtED5_1_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtED5_1_Anz.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtED5_1_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.txtED5_1_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.txtED5_1_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.txtED5_1_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_1_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.txtED5_1_Anz.Properties.AppearanceFocused.Options.UseFont = True
    Me.txtED5_1_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.txtED5_1_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.txtED5_1_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.txtED5_1_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.txtED5_1_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtED5_1_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtED5_1_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.txtED5_1_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.txtED5_1_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.txtED5_1_Anz.Properties.AutoHeight = False
    Me.txtED5_1_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtED5_1_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.txtED5_1_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.txtED5_1_Anz.Size = New System.Drawing.Size(43, 25)
    Me.txtED5_1_Anz.TabIndex = 10
    '
    'lblED5BezeichnungLageplan
    '
    Me.lblED5BezeichnungLageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblED5BezeichnungLageplan.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED5BezeichnungLageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED5BezeichnungLageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED5BezeichnungLageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED5BezeichnungLageplan.Location = New System.Drawing.Point(514, 89)
    Me.lblED5BezeichnungLageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED5BezeichnungLageplan.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED5BezeichnungLageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED5BezeichnungLageplan.Name = "lblED5BezeichnungLageplan"
    Me.lblED5BezeichnungLageplan.Size = New System.Drawing.Size(142, 14)
    Me.lblED5BezeichnungLageplan.TabIndex = 6
    Me.lblED5BezeichnungLageplan.Text = "Bezeichnung Lageplan"
    '
    'lblED5Anzahl
    '
    Me.lblED5Anzahl.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblED5Anzahl.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED5Anzahl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED5Anzahl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED5Anzahl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED5Anzahl.Location = New System.Drawing.Point(467, 89)
    Me.lblED5Anzahl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED5Anzahl.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED5Anzahl.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED5Anzahl.Name = "lblED5Anzahl"
    Me.lblED5Anzahl.Size = New System.Drawing.Size(42, 14)
    Me.lblED5Anzahl.TabIndex = 5
    Me.lblED5Anzahl.Text = "Anzahl"
    '
    'lblED5SKerfuellt
    '
    Me.lblED5SKerfuellt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
    Me.lblED5SKerfuellt.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED5SKerfuellt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED5SKerfuellt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED5SKerfuellt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED5SKerfuellt.Location = New System.Drawing.Point(674, 70)
    Me.lblED5SKerfuellt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED5SKerfuellt.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED5SKerfuellt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED5SKerfuellt.Name = "lblED5SKerfuellt"
    Me.lblED5SKerfuellt.Size = New System.Drawing.Size(159, 14)
    Me.lblED5SKerfuellt.TabIndex = 7
    Me.lblED5SKerfuellt.Text = "Sicherungsklasse erfüllt"
    '
    'lblED5Lageplan
    '
    Me.lblED5Lageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
    Me.lblED5Lageplan.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED5Lageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED5Lageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED5Lageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED5Lageplan.Location = New System.Drawing.Point(467, 70)
    Me.lblED5Lageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED5Lageplan.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED5Lageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED5Lageplan.Name = "lblED5Lageplan"
    Me.lblED5Lageplan.Size = New System.Drawing.Size(60, 14)
    Me.lblED5Lageplan.TabIndex = 4
    Me.lblED5Lageplan.Text = "Lageplan"
    '
    'lblED5Anforderungen
    '
    Me.lblED5Anforderungen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
    Me.lblED5Anforderungen.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED5Anforderungen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED5Anforderungen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED5Anforderungen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED5Anforderungen.Location = New System.Drawing.Point(135, 70)
    Me.lblED5Anforderungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED5Anforderungen.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED5Anforderungen.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED5Anforderungen.Name = "lblED5Anforderungen"
    Me.lblED5Anforderungen.Size = New System.Drawing.Size(98, 14)
    Me.lblED5Anforderungen.TabIndex = 3
    Me.lblED5Anforderungen.Text = "Anforderungen"
    '
    'lblED5Sicherungsobjekt
    '
    Me.lblED5Sicherungsobjekt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
    Me.lblED5Sicherungsobjekt.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblED5Sicherungsobjekt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lblED5Sicherungsobjekt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblED5Sicherungsobjekt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.lblED5Sicherungsobjekt.Location = New System.Drawing.Point(12, 70)
    Me.lblED5Sicherungsobjekt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblED5Sicherungsobjekt.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblED5Sicherungsobjekt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblED5Sicherungsobjekt.Name = "lblED5Sicherungsobjekt"
  End Sub
End Class

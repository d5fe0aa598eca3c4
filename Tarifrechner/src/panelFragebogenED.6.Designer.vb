Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'optFB_FrageB1
        '
        Me.optFB_FrageB1.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageB1.TabIndex = 1
        '
        'lblFB_FrageB1
        '
        Me.lblFB_FrageB1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_FrageB1.Location = New System.Drawing.Point(12, 31)
        Me.lblFB_FrageB1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB1.Name = "lblFB_FrageB1"
        Me.lblFB_FrageB1.Size = New System.Drawing.Size(388, 14)
        Me.lblFB_FrageB1.TabIndex = 0
        Me.lblFB_FrageB1.Text = "1. Ist eine VdS-anerkannte Einbruchmeldeanlage vorhanden?"
        '
        'grpED_Kellerfenster
        '
        Me.grpED_Kellerfenster.AktivesPanel = False
        Me.grpED_Kellerfenster.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpED_Kellerfenster.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpED_Kellerfenster.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Kellerfenster.Appearance.Options.UseBackColor = True
        Me.grpED_Kellerfenster.Appearance.Options.UseBorderColor = True
        Me.grpED_Kellerfenster.Appearance.Options.UseFont = True
        Me.grpED_Kellerfenster.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpED_Kellerfenster.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpED_Kellerfenster.AppearanceCaption.Options.UseFont = True
        Me.grpED_Kellerfenster.AppearanceCaption.Options.UseForeColor = True
        Me.grpED_Kellerfenster.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4_2_1)
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4_2_2)
        Me.grpED_Kellerfenster.Controls.Add(Me.optED4_2_SK)
        Me.grpED_Kellerfenster.Controls.Add(Me.txtED4_2_Lage)
        Me.grpED_Kellerfenster.Controls.Add(Me.txtED4_2_Anz)
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4_1_2)
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4_1_1)
        Me.grpED_Kellerfenster.Controls.Add(Me.optED4_1_SK)
        Me.grpED_Kellerfenster.Controls.Add(Me.txtED4_1_Lage)
        Me.grpED_Kellerfenster.Controls.Add(Me.txtED4_1_Anz)
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4BezeichnungLageplan)
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4Anzahl)
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4SKerfuellt)
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4Lageplan)
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4Anforderungen)
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4Sicherungsobjekt)
        Me.grpED_Kellerfenster.Controls.Add(Me.txtED4AnzahlGesamt)
        Me.grpED_Kellerfenster.Controls.Add(Me.lblED4AnzahlGesamt)
        Me.grpED_Kellerfenster.Label = "IV. Kellerfenster"
        Me.grpED_Kellerfenster.Location = New System.Drawing.Point(0, 2590)
        Me.grpED_Kellerfenster.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpED_Kellerfenster.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpED_Kellerfenster.Margin = New System.Windows.Forms.Padding(5)
        Me.grpED_Kellerfenster.Name = "grpED_Kellerfenster"
        Me.grpED_Kellerfenster.Padding = New System.Windows.Forms.Padding(5)
        Me.grpED_Kellerfenster.Size = New System.Drawing.Size(944, 200)
        Me.grpED_Kellerfenster.TabIndex = 4
        Me.grpED_Kellerfenster.UseDisabledStatePainter = False
        '
        'lblED4_2_1
        '
        Me.lblED4_2_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED4_2_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED4_2_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED4_2_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED4_2_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED4_2_1.Location = New System.Drawing.Point(12, 164)
        Me.lblED4_2_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED4_2_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED4_2_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED4_2_1.Name = "lblED4_2_1"
        Me.lblED4_2_1.Size = New System.Drawing.Size(75, 14)
        Me.lblED4_2_1.TabIndex = 13
        Me.lblED4_2_1.Text = "Verschlüsse"
        '
        'lblED4_2_2
        '
        Me.lblED4_2_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED4_2_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED4_2_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED4_2_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED4_2_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED4_2_2.Location = New System.Drawing.Point(135, 164)
        Me.lblED4_2_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED4_2_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED4_2_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED4_2_2.Name = "lblED4_2_2"
        Me.lblED4_2_2.Size = New System.Drawing.Size(291, 28)
        Me.lblED4_2_2.TabIndex = 14
        Me.lblED4_2_2.Text = "Von innen verschraubt oder Hangschloss oder " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "absperrbarer Verriegelung"
        '
        'optED4_2_SK
        '
        Me.optED4_2_SK.Location = New System.Drawing.Point(674, 160)
        Me.optED4_2_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED4_2_SK.Name = "optED4_2_SK"
        Me.optED4_2_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED4_2_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED4_2_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED4_2_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED4_2_SK.Properties.Appearance.Options.UseFont = True
        Me.optED4_2_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED4_2_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED4_2_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED4_2_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED4_2_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED4_2_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED4_2_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED4_2_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED4_2_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED4_2_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED4_2_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED4_2_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED4_2_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED4_2_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED4_2_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED4_2_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED4_2_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED4_2_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED4_2_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED4_2_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED4_2_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED4_2_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.optED4_2_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED4_2_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED4_2_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED4_2_SK.TabIndex = 17
        '
        'txtED4_2_Lage
        '
        Me.txtED4_2_Lage.Fehlermeldung = Nothing
        Me.txtED4_2_Lage.HideValueByDisabling = True
        Me.txtED4_2_Lage.IsError = False
        Me.txtED4_2_Lage.IsPflichtfeld = False
        Me.txtED4_2_Lage.IsReadOnly = False
        Me.txtED4_2_Lage.KillValueByDisabling = False
        Me.txtED4_2_Lage.Location = New System.Drawing.Point(514, 160)
        Me.txtED4_2_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED4_2_Lage.Name = "txtED4_2_Lage"
        Me.txtED4_2_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_2_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED4_2_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED4_2_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED4_2_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED4_2_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_2_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED4_2_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED4_2_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED4_2_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED4_2_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED4_2_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED4_2_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_2_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED4_2_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED4_2_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED4_2_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED4_2_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_2_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED4_2_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED4_2_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED4_2_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED4_2_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED4_2_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED4_2_Lage.Properties.AutoHeight = False
        Me.txtED4_2_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtED4_2_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED4_2_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED4_2_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED4_2_Lage.TabIndex = 16
        '
        'txtED4_2_Anz
        '
        Me.txtED4_2_Anz.Fehlermeldung = Nothing
        Me.txtED4_2_Anz.HideValueByDisabling = True
        Me.txtED4_2_Anz.IsError = False
        Me.txtED4_2_Anz.IsPflichtfeld = False
        Me.txtED4_2_Anz.IsReadOnly = False
        Me.txtED4_2_Anz.KillValueByDisabling = False
        Me.txtED4_2_Anz.Location = New System.Drawing.Point(467, 160)
        Me.txtED4_2_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED4_2_Anz.Name = "txtED4_2_Anz"
        Me.txtED4_2_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_2_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED4_2_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED4_2_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED4_2_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED4_2_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_2_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED4_2_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED4_2_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED4_2_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED4_2_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED4_2_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED4_2_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_2_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED4_2_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED4_2_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED4_2_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED4_2_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_2_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED4_2_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED4_2_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED4_2_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED4_2_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED4_2_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED4_2_Anz.Properties.AutoHeight = False
        Me.txtED4_2_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtED4_2_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED4_2_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED4_2_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED4_2_Anz.TabIndex = 15
        '
        'lblED4_1_2
        '
        Me.lblED4_1_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED4_1_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED4_1_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED4_1_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED4_1_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED4_1_2.Location = New System.Drawing.Point(135, 115)
        Me.lblED4_1_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED4_1_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED4_1_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED4_1_2.Name = "lblED4_1_2"
        Me.lblED4_1_2.Size = New System.Drawing.Size(301, 42)
        Me.lblED4_1_2.TabIndex = 9
        Me.lblED4_1_2.Text = "Stahllochblende oder Gitter nicht abschraubbar, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "oder Abhebesicherung für den Lichtschachtrost" & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "oder Rollro" & _
            "stsicherung"
        '
        'lblED4_1_1
        '
        Me.lblED4_1_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED4_1_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED4_1_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED4_1_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED4_1_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED4_1_1.Location = New System.Drawing.Point(12, 115)
        Me.lblED4_1_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED4_1_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED4_1_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED4_1_1.Name = "lblED4_1_1"
        Me.lblED4_1_1.Size = New System.Drawing.Size(71, 14)
        Me.lblED4_1_1.TabIndex = 8
        Me.lblED4_1_1.Text = "Verglasung"
        '
        'optED4_1_SK
        '
        Me.optED4_1_SK.Location = New System.Drawing.Point(674, 111)
        Me.optED4_1_SK.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optED4_1_SK.Name = "optED4_1_SK"
        Me.optED4_1_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED4_1_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED4_1_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED4_1_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED4_1_SK.Properties.Appearance.Options.UseFont = True
        Me.optED4_1_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED4_1_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED4_1_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED4_1_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED4_1_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED4_1_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED4_1_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED4_1_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED4_1_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED4_1_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED4_1_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED4_1_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED4_1_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED4_1_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED4_1_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED4_1_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED4_1_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED4_1_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED4_1_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED4_1_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED4_1_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED4_1_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.optED4_1_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED4_1_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED4_1_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED4_1_SK.TabIndex = 12
        '
        'txtED4_1_Lage
        '
        Me.txtED4_1_Lage.Fehlermeldung = Nothing
        Me.txtED4_1_Lage.HideValueByDisabling = True
        Me.txtED4_1_Lage.IsError = False
        Me.txtED4_1_Lage.IsPflichtfeld = False
        Me.txtED4_1_Lage.IsReadOnly = False
        Me.txtED4_1_Lage.KillValueByDisabling = False
        Me.txtED4_1_Lage.Location = New System.Drawing.Point(514, 111)
        Me.txtED4_1_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED4_1_Lage.Name = "txtED4_1_Lage"
        Me.txtED4_1_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_1_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED4_1_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED4_1_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED4_1_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED4_1_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_1_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED4_1_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED4_1_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED4_1_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED4_1_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED4_1_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED4_1_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_1_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED4_1_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED4_1_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED4_1_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED4_1_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_1_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED4_1_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED4_1_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED4_1_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED4_1_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED4_1_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED4_1_Lage.Properties.AutoHeight = False
        Me.txtED4_1_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtED4_1_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED4_1_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED4_1_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED4_1_Lage.TabIndex = 11
        '
        'txtED4_1_Anz
        '
        Me.txtED4_1_Anz.Fehlermeldung = Nothing
        Me.txtED4_1_Anz.HideValueByDisabling = True
        Me.txtED4_1_Anz.IsError = False
        Me.txtED4_1_Anz.IsPflichtfeld = False
        Me.txtED4_1_Anz.IsReadOnly = False
        Me.txtED4_1_Anz.KillValueByDisabling = False
        Me.txtED4_1_Anz.Location = New System.Drawing.Point(467, 111)
        Me.txtED4_1_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED4_1_Anz.Name = "txtED4_1_Anz"
        Me.txtED4_1_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_1_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED4_1_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED4_1_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED4_1_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED4_1_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_1_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED4_1_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED4_1_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED4_1_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED4_1_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED4_1_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED4_1_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_1_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED4_1_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED4_1_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED4_1_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED4_1_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4_1_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED4_1_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED4_1_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED4_1_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED4_1_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED4_1_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED4_1_Anz.Properties.AutoHeight = False
        Me.txtED4_1_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtED4_1_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED4_1_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED4_1_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED4_1_Anz.TabIndex = 10
        '
        'lblED4BezeichnungLageplan
        '
        Me.lblED4BezeichnungLageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED4BezeichnungLageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED4BezeichnungLageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED4BezeichnungLageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED4BezeichnungLageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED4BezeichnungLageplan.Location = New System.Drawing.Point(514, 89)
        Me.lblED4BezeichnungLageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED4BezeichnungLageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED4BezeichnungLageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED4BezeichnungLageplan.Name = "lblED4BezeichnungLageplan"
        Me.lblED4BezeichnungLageplan.Size = New System.Drawing.Size(142, 14)
        Me.lblED4BezeichnungLageplan.TabIndex = 6
        Me.lblED4BezeichnungLageplan.Text = "Bezeichnung Lageplan"
        '
        'lblED4Anzahl
        '
        Me.lblED4Anzahl.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED4Anzahl.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED4Anzahl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED4Anzahl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED4Anzahl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED4Anzahl.Location = New System.Drawing.Point(467, 89)
        Me.lblED4Anzahl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED4Anzahl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED4Anzahl.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED4Anzahl.Name = "lblED4Anzahl"
        Me.lblED4Anzahl.Size = New System.Drawing.Size(42, 14)
        Me.lblED4Anzahl.TabIndex = 5
        Me.lblED4Anzahl.Text = "Anzahl"
        '
        'lblED4SKerfuellt
        '
        Me.lblED4SKerfuellt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED4SKerfuellt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED4SKerfuellt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED4SKerfuellt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED4SKerfuellt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED4SKerfuellt.Location = New System.Drawing.Point(674, 70)
        Me.lblED4SKerfuellt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED4SKerfuellt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED4SKerfuellt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED4SKerfuellt.Name = "lblED4SKerfuellt"
        Me.lblED4SKerfuellt.Size = New System.Drawing.Size(159, 14)
        Me.lblED4SKerfuellt.TabIndex = 7
        Me.lblED4SKerfuellt.Text = "Sicherungsklasse erfüllt"
        '
        'lblED4Lageplan
        '
        Me.lblED4Lageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED4Lageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED4Lageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED4Lageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED4Lageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED4Lageplan.Location = New System.Drawing.Point(467, 70)
        Me.lblED4Lageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED4Lageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED4Lageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED4Lageplan.Name = "lblED4Lageplan"
        Me.lblED4Lageplan.Size = New System.Drawing.Size(60, 14)
        Me.lblED4Lageplan.TabIndex = 4
        Me.lblED4Lageplan.Text = "Lageplan"
        '
        'lblED4Anforderungen
        '
        Me.lblED4Anforderungen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED4Anforderungen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED4Anforderungen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED4Anforderungen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED4Anforderungen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED4Anforderungen.Location = New System.Drawing.Point(135, 70)
        Me.lblED4Anforderungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED4Anforderungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED4Anforderungen.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED4Anforderungen.Name = "lblED4Anforderungen"
        Me.lblED4Anforderungen.Size = New System.Drawing.Size(98, 14)
        Me.lblED4Anforderungen.TabIndex = 3
        Me.lblED4Anforderungen.Text = "Anforderungen"
        '
        'lblED4Sicherungsobjekt
        '
        Me.lblED4Sicherungsobjekt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED4Sicherungsobjekt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED4Sicherungsobjekt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED4Sicherungsobjekt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED4Sicherungsobjekt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED4Sicherungsobjekt.Location = New System.Drawing.Point(12, 70)
        Me.lblED4Sicherungsobjekt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED4Sicherungsobjekt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED4Sicherungsobjekt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED4Sicherungsobjekt.Name = "lblED4Sicherungsobjekt"
        Me.lblED4Sicherungsobjekt.Size = New System.Drawing.Size(115, 14)
        Me.lblED4Sicherungsobjekt.TabIndex = 2
        Me.lblED4Sicherungsobjekt.Text = "Sicherungsobjekt"
        '
        'txtED4AnzahlGesamt
        '
        Me.txtED4AnzahlGesamt.Fehlermeldung = Nothing
        Me.txtED4AnzahlGesamt.HideValueByDisabling = True
        Me.txtED4AnzahlGesamt.IsError = False
        Me.txtED4AnzahlGesamt.IsPflichtfeld = False
        Me.txtED4AnzahlGesamt.IsReadOnly = False
        Me.txtED4AnzahlGesamt.KillValueByDisabling = False
        Me.txtED4AnzahlGesamt.Location = New System.Drawing.Point(467, 32)
        Me.txtED4AnzahlGesamt.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtED4AnzahlGesamt.Name = "txtED4AnzahlGesamt"
        Me.txtED4AnzahlGesamt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4AnzahlGesamt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED4AnzahlGesamt.Properties.Appearance.Options.UseFont = True
        Me.txtED4AnzahlGesamt.Properties.Appearance.Options.UseForeColor = True
        Me.txtED4AnzahlGesamt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED4AnzahlGesamt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED4AnzahlGesamt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED4AnzahlGesamt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED4AnzahlGesamt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED4AnzahlGesamt.Properties.AppearanceDisabled.Options.UseForeColor = True
    End Sub

End Class

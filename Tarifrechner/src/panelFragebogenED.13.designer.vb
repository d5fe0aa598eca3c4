Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    'ACHTUNG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'optED2_2_SK
        '
        Me.optED2_2_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_2_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED2_2_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED2_2_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED2_2_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED2_2_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_2_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_2_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED2_2_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED2_2_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED2_2_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED2_2_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_2_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_2_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED2_2_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED2_2_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED2_2_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED2_2_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_2_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED2_2_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED2_2_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED2_2_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED2_2_SK.TabIndex = 16
        '
        'txtED2_2_Lage
        '
        Me.txtED2_2_Lage.Fehlermeldung = Nothing
        Me.txtED2_2_Lage.HideValueByDisabling = True
        Me.txtED2_2_Lage.IsError = False
        Me.txtED2_2_Lage.IsPflichtfeld = False
        Me.txtED2_2_Lage.IsReadOnly = False
        Me.txtED2_2_Lage.KillValueByDisabling = False
        Me.txtED2_2_Lage.Location = New System.Drawing.Point(514, 151)
        Me.txtED2_2_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_2_Lage.Name = "txtED2_2_Lage"
        Me.txtED2_2_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_2_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_2_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED2_2_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_2_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_2_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_2_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_2_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_2_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_2_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_2_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_2_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_2_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_2_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_2_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_2_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_2_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_2_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_2_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_2_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_2_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_2_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_2_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_2_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_2_Lage.Properties.AutoHeight = False
        Me.txtED2_2_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_2_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_2_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_2_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED2_2_Lage.TabIndex = 15
        '
        'txtED2_2_Anz
        '
        Me.txtED2_2_Anz.Fehlermeldung = Nothing
        Me.txtED2_2_Anz.HideValueByDisabling = True
        Me.txtED2_2_Anz.IsError = False
        Me.txtED2_2_Anz.IsPflichtfeld = False
        Me.txtED2_2_Anz.IsReadOnly = False
        Me.txtED2_2_Anz.KillValueByDisabling = False
        Me.txtED2_2_Anz.Location = New System.Drawing.Point(467, 151)
        Me.txtED2_2_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_2_Anz.Name = "txtED2_2_Anz"
        Me.txtED2_2_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_2_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_2_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED2_2_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_2_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_2_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_2_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_2_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_2_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_2_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_2_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_2_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_2_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_2_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_2_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_2_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_2_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_2_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_2_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_2_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_2_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_2_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_2_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_2_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_2_Anz.Properties.AutoHeight = False
        Me.txtED2_2_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_2_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_2_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_2_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED2_2_Anz.TabIndex = 14
        '
        'lblED2_4_1
        '
        Me.lblED2_4_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_4_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_4_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_4_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_4_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2_4_1.Location = New System.Drawing.Point(12, 258)
        Me.lblED2_4_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_4_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_4_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_4_1.Name = "lblED2_4_1"
        Me.lblED2_4_1.Size = New System.Drawing.Size(84, 14)
        Me.lblED2_4_1.TabIndex = 22
        Me.lblED2_4_1.Text = "Schließbleche"
        '
        'lblED2_7_1
        '
        Me.lblED2_7_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_7_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_7_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_7_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_7_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2_7_1.Location = New System.Drawing.Point(12, 379)
        Me.lblED2_7_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_7_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_7_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_7_1.Name = "lblED2_7_1"
        Me.lblED2_7_1.Size = New System.Drawing.Size(82, 14)
        Me.lblED2_7_1.TabIndex = 37
        Me.lblED2_7_1.Text = "Verschluss c)"
        '
        'lblED2_6_1
        '
        Me.lblED2_6_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_6_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_6_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_6_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_6_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2_6_1.Location = New System.Drawing.Point(12, 347)
        Me.lblED2_6_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_6_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_6_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_6_1.Name = "lblED2_6_1"
        Me.lblED2_6_1.Size = New System.Drawing.Size(84, 14)
        Me.lblED2_6_1.TabIndex = 32
        Me.lblED2_6_1.Text = "Verschluss b)"
        '
        'lblED2_7_2
        '
        Me.lblED2_7_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_7_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_7_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_7_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_7_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2_7_2.Location = New System.Drawing.Point(135, 379)
        Me.lblED2_7_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_7_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_7_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_7_2.Name = "lblED2_7_2"
        Me.lblED2_7_2.Size = New System.Drawing.Size(309, 42)
        Me.lblED2_7_2.TabIndex = 38
        Me.lblED2_7_2.Text = "Bei seltener Nutzung: Innenliegende Schubriegel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mit Hangschlössern " & _
        "oder innenliegende Vorlege-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stange" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'optED2_7_SK
        '
        Me.optED2_7_SK.Location = New System.Drawing.Point(674, 375)
        Me.optED2_7_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED2_7_SK.Name = "optED2_7_SK"
        Me.optED2_7_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED2_7_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_7_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED2_7_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED2_7_SK.Properties.Appearance.Options.UseFont = True
        Me.optED2_7_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED2_7_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED2_7_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_7_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_7_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED2_7_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED2_7_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED2_7_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED2_7_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_7_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_7_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED2_7_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED2_7_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED2_7_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED2_7_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_7_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_7_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED2_7_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED2_7_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED2_7_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED2_7_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_7_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED2_7_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED2_7_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED2_7_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED2_7_SK.TabIndex = 41
        '
        'txtED2_7_Lage
        '
        Me.txtED2_7_Lage.Fehlermeldung = Nothing
        Me.txtED2_7_Lage.HideValueByDisabling = True
        Me.txtED2_7_Lage.IsError = False
        Me.txtED2_7_Lage.IsPflichtfeld = False
        Me.txtED2_7_Lage.IsReadOnly = False
        Me.txtED2_7_Lage.KillValueByDisabling = False
        Me.txtED2_7_Lage.Location = New System.Drawing.Point(514, 375)
        Me.txtED2_7_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_7_Lage.Name = "txtED2_7_Lage"
        Me.txtED2_7_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_7_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_7_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED2_7_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_7_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_7_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_7_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_7_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_7_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_7_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_7_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_7_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_7_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_7_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_7_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_7_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_7_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_7_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_7_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_7_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_7_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_7_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_7_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_7_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_7_Lage.Properties.AutoHeight = False
        Me.txtED2_7_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_7_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_7_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_7_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED2_7_Lage.TabIndex = 40
        '
        'txtED2_7_Anz
        '
        Me.txtED2_7_Anz.Fehlermeldung = Nothing
        Me.txtED2_7_Anz.HideValueByDisabling = True
        Me.txtED2_7_Anz.IsError = False
        Me.txtED2_7_Anz.IsPflichtfeld = False
        Me.txtED2_7_Anz.IsReadOnly = False
        Me.txtED2_7_Anz.KillValueByDisabling = False
        Me.txtED2_7_Anz.Location = New System.Drawing.Point(467, 375)
        Me.txtED2_7_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_7_Anz.Name = "txtED2_7_Anz"
        Me.txtED2_7_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_7_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_7_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED2_7_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_7_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_7_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_7_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_7_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_7_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_7_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_7_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_7_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_7_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_7_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_7_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_7_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_7_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_7_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_7_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_7_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_7_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_7_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_7_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_7_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_7_Anz.Properties.AutoHeight = False
        Me.txtED2_7_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_7_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_7_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_7_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED2_7_Anz.TabIndex = 39
        '
        'lblED2_5_1
        '
        Me.lblED2_5_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_5_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_5_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_5_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_5_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2_5_1.Location = New System.Drawing.Point(12, 298)
        Me.lblED2_5_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_5_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_5_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_5_1.Name = "lblED2_5_1"
        Me.lblED2_5_1.Size = New System.Drawing.Size(84, 14)
        Me.lblED2_5_1.TabIndex = 27
        Me.lblED2_5_1.Text = "Verschluss a)"
        '
        'lblED2_6_2
        '
        Me.lblED2_6_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_6_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_6_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_6_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_6_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2_6_2.Location = New System.Drawing.Point(135, 347)
        Me.lblED2_6_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_6_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_6_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_6_2.Name = "lblED2_6_2"
        Me.lblED2_6_2.Size = New System.Drawing.Size(233, 14)
        Me.lblED2_6_2.TabIndex = 33
        Me.lblED2_6_2.Text = "ein Schloss mit Mehrfachverriegelung"
        '
        'optED2_6_SK
        '
        Me.optED2_6_SK.Location = New System.Drawing.Point(674, 343)
        Me.optED2_6_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED2_6_SK.Name = "optED2_6_SK"
        Me.optED2_6_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED2_6_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_6_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED2_6_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED2_6_SK.Properties.Appearance.Options.UseFont = True
        Me.optED2_6_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED2_6_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED2_6_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_6_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_6_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED2_6_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED2_6_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED2_6_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED2_6_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_6_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_6_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED2_6_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED2_6_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED2_6_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED2_6_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_6_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_6_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED2_6_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED2_6_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED2_6_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED2_6_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_6_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED2_6_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED2_6_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED2_6_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED2_6_SK.TabIndex = 36
        '
        'txtED2_6_Lage
        '
        Me.txtED2_6_Lage.Fehlermeldung = Nothing
        Me.txtED2_6_Lage.HideValueByDisabling = True
        Me.txtED2_6_Lage.IsError = False
        Me.txtED2_6_Lage.IsPflichtfeld = False
        Me.txtED2_6_Lage.IsReadOnly = False
        Me.txtED2_6_Lage.KillValueByDisabling = False
        Me.txtED2_6_Lage.Location = New System.Drawing.Point(514, 343)
        Me.txtED2_6_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_6_Lage.Name = "txtED2_6_Lage"
        Me.txtED2_6_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_6_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_6_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED2_6_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_6_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_6_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_6_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_6_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_6_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_6_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_6_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_6_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_6_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_6_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_6_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_6_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_6_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_6_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_6_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_6_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_6_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_6_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_6_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_6_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_6_Lage.Properties.AutoHeight = False
        Me.txtED2_6_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_6_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_6_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_6_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED2_6_Lage.TabIndex = 35
        '
        'txtED2_6_Anz
        '
        Me.txtED2_6_Anz.Fehlermeldung = Nothing
        Me.txtED2_6_Anz.HideValueByDisabling = True
        Me.txtED2_6_Anz.IsError = False
        Me.txtED2_6_Anz.IsPflichtfeld = False
        Me.txtED2_6_Anz.IsReadOnly = False
        Me.txtED2_6_Anz.KillValueByDisabling = False
        Me.txtED2_6_Anz.Location = New System.Drawing.Point(467, 343)
        Me.txtED2_6_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_6_Anz.Name = "txtED2_6_Anz"
        Me.txtED2_6_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_6_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_6_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED2_6_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_6_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_6_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_6_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_6_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_6_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_6_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_6_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_6_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_6_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_6_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_6_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_6_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_6_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_6_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_6_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_6_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_6_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_6_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_6_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_6_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_6_Anz.Properties.AutoHeight = False
        Me.txtED2_6_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_6_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_6_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_6_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED2_6_Anz.TabIndex = 34
        '
        'lblED2_1_2
        '
        Me.lblED2_1_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_1_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_1_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_1_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_1_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblED2_1_2.Location = New System.Drawing.Point(135, 115)
        Me.lblED2_1_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_1_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_1_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_1_2.Name = "lblED2_1_2"
        Me.lblED2_1_2.Size = New System.Drawing.Size(267, 28)
        Me.lblED2_1_2.TabIndex = 7
        Me.lblED2_1_2.Text = "Bei Glaseinsatz: EH-Glas Kl. EH 1 (DIN B 1) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "oder Gitter"
    End Sub

End Class

Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'lblED2_5_2
        '
        Me.lblED2_5_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_5_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_5_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_5_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_5_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED2_5_2.Location = New System.Drawing.Point(135, 298)
        Me.lblED2_5_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_5_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_5_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_5_2.Name = "lblED2_5_2"
        Me.lblED2_5_2.Size = New System.Drawing.Size(308, 42)
        Me.lblED2_5_2.TabIndex = 28
        Me.lblED2_5_2.Text = "Zylinderschloss Schließzylinder mit der Türaußen-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "seite bündig. Sicherheitsbeschläge von außen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nicht abschraubbar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'optED2_5_SK
        '
        Me.optED2_5_SK.Location = New System.Drawing.Point(674, 297)
        Me.optED2_5_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED2_5_SK.Name = "optED2_5_SK"
        Me.optED2_5_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED2_5_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_5_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED2_5_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED2_5_SK.Properties.Appearance.Options.UseFont = True
        Me.optED2_5_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED2_5_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED2_5_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_5_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_5_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED2_5_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED2_5_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED2_5_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED2_5_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_5_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_5_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED2_5_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED2_5_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED2_5_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED2_5_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_5_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_5_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED2_5_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED2_5_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED2_5_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED2_5_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_5_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED2_5_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED2_5_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED2_5_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED2_5_SK.TabIndex = 31
        '
        'txtED2_5_Lage
        '
        Me.txtED2_5_Lage.Fehlermeldung = Nothing
        Me.txtED2_5_Lage.HideValueByDisabling = True
        Me.txtED2_5_Lage.IsError = False
        Me.txtED2_5_Lage.IsPflichtfeld = False
        Me.txtED2_5_Lage.IsReadOnly = False
        Me.txtED2_5_Lage.KillValueByDisabling = False
        Me.txtED2_5_Lage.Location = New System.Drawing.Point(514, 297)
        Me.txtED2_5_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_5_Lage.Name = "txtED2_5_Lage"
        Me.txtED2_5_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_5_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_5_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED2_5_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_5_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_5_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_5_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_5_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_5_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_5_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_5_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_5_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_5_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_5_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_5_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_5_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_5_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_5_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_5_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_5_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_5_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_5_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_5_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_5_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_5_Lage.Properties.AutoHeight = False
        Me.txtED2_5_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_5_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_5_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_5_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED2_5_Lage.TabIndex = 30
        '
        'txtED2_5_Anz
        '
        Me.txtED2_5_Anz.Fehlermeldung = Nothing
        Me.txtED2_5_Anz.HideValueByDisabling = True
        Me.txtED2_5_Anz.IsError = False
        Me.txtED2_5_Anz.IsPflichtfeld = False
        Me.txtED2_5_Anz.IsReadOnly = False
        Me.txtED2_5_Anz.KillValueByDisabling = False
        Me.txtED2_5_Anz.Location = New System.Drawing.Point(467, 297)
        Me.txtED2_5_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_5_Anz.Name = "txtED2_5_Anz"
        Me.txtED2_5_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_5_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_5_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED2_5_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_5_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_5_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_5_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_5_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_5_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_5_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_5_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_5_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_5_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_5_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_5_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_5_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_5_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_5_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_5_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_5_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_5_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_5_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_5_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_5_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_5_Anz.Properties.AutoHeight = False
        Me.txtED2_5_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_5_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_5_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_5_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED2_5_Anz.TabIndex = 29
        '
        'lblED2_4_2
        '
        Me.lblED2_4_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_4_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_4_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_4_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_4_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED2_4_2.Location = New System.Drawing.Point(135, 258)
        Me.lblED2_4_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_4_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_4_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_4_2.Name = "lblED2_4_2"
        Me.lblED2_4_2.Size = New System.Drawing.Size(254, 28)
        Me.lblED2_4_2.TabIndex = 23
        Me.lblED2_4_2.Text = "Massives Schließblech mit ausreichender " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verankerung"
        '
        'optED2_4_SK
        '
        Me.optED2_4_SK.Location = New System.Drawing.Point(674, 254)
        Me.optED2_4_SK.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optED2_4_SK.Name = "optED2_4_SK"
        Me.optED2_4_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED2_4_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_4_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED2_4_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED2_4_SK.Properties.Appearance.Options.UseFont = True
        Me.optED2_4_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED2_4_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED2_4_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_4_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_4_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED2_4_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED2_4_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED2_4_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED2_4_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_4_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_4_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED2_4_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED2_4_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED2_4_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED2_4_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_4_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_4_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED2_4_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED2_4_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED2_4_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED2_4_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_4_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED2_4_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED2_4_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED2_4_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED2_4_SK.TabIndex = 26
        '
        'txtED2_4_Lage
        '
        Me.txtED2_4_Lage.Fehlermeldung = Nothing
        Me.txtED2_4_Lage.HideValueByDisabling = True
        Me.txtED2_4_Lage.IsError = False
        Me.txtED2_4_Lage.IsPflichtfeld = False
        Me.txtED2_4_Lage.IsReadOnly = False
        Me.txtED2_4_Lage.KillValueByDisabling = False
        Me.txtED2_4_Lage.Location = New System.Drawing.Point(514, 254)
        Me.txtED2_4_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_4_Lage.Name = "txtED2_4_Lage"
        Me.txtED2_4_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_4_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_4_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED2_4_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_4_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_4_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_4_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_4_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_4_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_4_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_4_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_4_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_4_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_4_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_4_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_4_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_4_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_4_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_4_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_4_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_4_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_4_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_4_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_4_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_4_Lage.Properties.AutoHeight = False
        Me.txtED2_4_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_4_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_4_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_4_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED2_4_Lage.TabIndex = 25
        '
        'txtED2_4_Anz
        '
        Me.txtED2_4_Anz.Fehlermeldung = Nothing
        Me.txtED2_4_Anz.HideValueByDisabling = True
        Me.txtED2_4_Anz.IsError = False
        Me.txtED2_4_Anz.IsPflichtfeld = False
        Me.txtED2_4_Anz.IsReadOnly = False
        Me.txtED2_4_Anz.KillValueByDisabling = False
        Me.txtED2_4_Anz.Location = New System.Drawing.Point(467, 254)
        Me.txtED2_4_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_4_Anz.Name = "txtED2_4_Anz"
        Me.txtED2_4_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_4_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_4_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED2_4_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_4_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_4_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_4_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_4_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_4_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_4_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_4_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_4_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_4_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_4_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_4_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_4_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_4_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_4_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_4_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_4_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_4_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_4_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_4_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_4_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_4_Anz.Properties.AutoHeight = False
        Me.txtED2_4_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_4_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_4_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_4_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED2_4_Anz.TabIndex = 24
        '
        'lblED2_1_1
        '
        Me.lblED2_1_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2_1_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2_1_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2_1_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2_1_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED2_1_1.Location = New System.Drawing.Point(12, 114)
        Me.lblED2_1_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2_1_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2_1_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2_1_1.Name = "lblED2_1_1"
        Me.lblED2_1_1.Size = New System.Drawing.Size(49, 14)
        Me.lblED2_1_1.TabIndex = 6
        Me.lblED2_1_1.Text = "Torblatt"
        '
        'optED2_1_SK
        '
        Me.optED2_1_SK.Location = New System.Drawing.Point(674, 111)
        Me.optED2_1_SK.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optED2_1_SK.Name = "optED2_1_SK"
        Me.optED2_1_SK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optED2_1_SK.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_1_SK.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optED2_1_SK.Properties.Appearance.Options.UseBackColor = True
        Me.optED2_1_SK.Properties.Appearance.Options.UseFont = True
        Me.optED2_1_SK.Properties.Appearance.Options.UseForeColor = True
        Me.optED2_1_SK.Properties.Appearance.Options.UseTextOptions = True
        Me.optED2_1_SK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_1_SK.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_1_SK.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optED2_1_SK.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optED2_1_SK.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optED2_1_SK.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optED2_1_SK.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_1_SK.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_1_SK.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optED2_1_SK.Properties.AppearanceFocused.Options.UseFont = True
        Me.optED2_1_SK.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optED2_1_SK.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optED2_1_SK.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_1_SK.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optED2_1_SK.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optED2_1_SK.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optED2_1_SK.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optED2_1_SK.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optED2_1_SK.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optED2_1_SK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optED2_1_SK.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Vereinbart")})
        Me.optED2_1_SK.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optED2_1_SK.Size = New System.Drawing.Size(260, 25)
        Me.optED2_1_SK.TabIndex = 12
        '
        'txtED2_1_Lage
        '
        Me.txtED2_1_Lage.Fehlermeldung = Nothing
        Me.txtED2_1_Lage.HideValueByDisabling = True
        Me.txtED2_1_Lage.IsError = False
        Me.txtED2_1_Lage.IsPflichtfeld = False
        Me.txtED2_1_Lage.IsReadOnly = False
        Me.txtED2_1_Lage.KillValueByDisabling = False
        Me.txtED2_1_Lage.Location = New System.Drawing.Point(514, 111)
        Me.txtED2_1_Lage.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_1_Lage.Name = "txtED2_1_Lage"
        Me.txtED2_1_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_1_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_1_Lage.Properties.Appearance.Options.UseFont = True
        Me.txtED2_1_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_1_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_1_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_1_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_1_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_1_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_1_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_1_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_1_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_1_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_1_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_1_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_1_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_1_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_1_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_1_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_1_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_1_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_1_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_1_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_1_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_1_Lage.Properties.AutoHeight = False
        Me.txtED2_1_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_1_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_1_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_1_Lage.Size = New System.Drawing.Size(152, 25)
        Me.txtED2_1_Lage.TabIndex = 11
        '
        'txtED2_1_Anz
        '
        Me.txtED2_1_Anz.Fehlermeldung = Nothing
        Me.txtED2_1_Anz.HideValueByDisabling = True
        Me.txtED2_1_Anz.IsError = False
        Me.txtED2_1_Anz.IsPflichtfeld = False
        Me.txtED2_1_Anz.IsReadOnly = False
        Me.txtED2_1_Anz.KillValueByDisabling = False
        Me.txtED2_1_Anz.Location = New System.Drawing.Point(467, 111)
        Me.txtED2_1_Anz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtED2_1_Anz.Name = "txtED2_1_Anz"
        Me.txtED2_1_Anz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_1_Anz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtED2_1_Anz.Properties.Appearance.Options.UseFont = True
        Me.txtED2_1_Anz.Properties.Appearance.Options.UseForeColor = True
        Me.txtED2_1_Anz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_1_Anz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_1_Anz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtED2_1_Anz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtED2_1_Anz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtED2_1_Anz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtED2_1_Anz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtED2_1_Anz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_1_Anz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_1_Anz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtED2_1_Anz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtED2_1_Anz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtED2_1_Anz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtED2_1_Anz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtED2_1_Anz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtED2_1_Anz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtED2_1_Anz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtED2_1_Anz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtED2_1_Anz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtED2_1_Anz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtED2_1_Anz.Properties.AutoHeight = False
        Me.txtED2_1_Anz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtED2_1_Anz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtED2_1_Anz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtED2_1_Anz.Size = New System.Drawing.Size(43, 25)
        Me.txtED2_1_Anz.TabIndex = 9
        '
        'lblED2BezeichnungLageplan
        '
        Me.lblED2BezeichnungLageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2BezeichnungLageplan.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2BezeichnungLageplan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2BezeichnungLageplan.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2BezeichnungLageplan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED2BezeichnungLageplan.Location = New System.Drawing.Point(514, 89)
        Me.lblED2BezeichnungLageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2BezeichnungLageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2BezeichnungLageplan.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2BezeichnungLageplan.Name = "lblED2BezeichnungLageplan"
        Me.lblED2BezeichnungLageplan.Size = New System.Drawing.Size(142, 14)
        Me.lblED2BezeichnungLageplan.TabIndex = 10
        Me.lblED2BezeichnungLageplan.Text = "Bezeichnung Lageplan"
        '
        'lblED2Anzahl
        '
        Me.lblED2Anzahl.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblED2Anzahl.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2Anzahl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2Anzahl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2Anzahl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED2Anzahl.Location = New System.Drawing.Point(467, 89)
        Me.lblED2Anzahl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2Anzahl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblED2Anzahl.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblED2Anzahl.Name = "lblED2Anzahl"
        Me.lblED2Anzahl.Size = New System.Drawing.Size(42, 14)
        Me.lblED2Anzahl.TabIndex = 8
        Me.lblED2Anzahl.Text = "Anzahl"
        '
        'lblED2SKerfuellt
        '
        Me.lblED2SKerfuellt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblED2SKerfuellt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblED2SKerfuellt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblED2SKerfuellt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblED2SKerfuellt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblED2SKerfuellt.Location = New System.Drawing.Point(674, 70)
        Me.lblED2SKerfuellt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblED2SKerfuellt.LookAndFeel.UseDefaultLookAndFeel = False
    End Sub

End Class

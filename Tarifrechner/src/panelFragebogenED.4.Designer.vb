Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtFB_FrageB9.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageB9.TabIndex = 49
        '
        'lblFB_FrageB9
        '
        Me.lblFB_FrageB9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB9.Location = New System.Drawing.Point(12, 847)
        Me.lblFB_FrageB9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB9.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB9.Name = "lblFB_FrageB9"
        Me.lblFB_FrageB9.Size = New System.Drawing.Size(184, 14)
        Me.lblFB_FrageB9.TabIndex = 48
        Me.lblFB_FrageB9.Text = "9. Beschaffenheit der Decken"
        '
        'txtFB_FrageB8
        '
        Me.txtFB_FrageB8.Fehlermeldung = Nothing
        Me.txtFB_FrageB8.HideValueByDisabling = True
        Me.txtFB_FrageB8.IsError = False
        Me.txtFB_FrageB8.IsPflichtfeld = False
        Me.txtFB_FrageB8.IsReadOnly = False
        Me.txtFB_FrageB8.KillValueByDisabling = False
        Me.txtFB_FrageB8.Location = New System.Drawing.Point(467, 811)
        Me.txtFB_FrageB8.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtFB_FrageB8.Name = "txtFB_FrageB8"
        Me.txtFB_FrageB8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB8.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageB8.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageB8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageB8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageB8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageB8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB8.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageB8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageB8.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageB8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageB8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageB8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageB8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB8.Properties.AutoHeight = False
        Me.txtFB_FrageB8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageB8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageB8.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageB8.TabIndex = 47
        '
        'lblFB_FrageB8
        '
        Me.lblFB_FrageB8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB8.Location = New System.Drawing.Point(12, 815)
        Me.lblFB_FrageB8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB8.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB8.Name = "lblFB_FrageB8"
        Me.lblFB_FrageB8.Size = New System.Drawing.Size(200, 14)
        Me.lblFB_FrageB8.TabIndex = 46
        Me.lblFB_FrageB8.Text = "8. Beschaffenheit der Fußböden"
        '
        'txtFB_FrageB2_1
        '
        Me.txtFB_FrageB2_1.Enabled = False
        Me.txtFB_FrageB2_1.Fehlermeldung = Nothing
        Me.txtFB_FrageB2_1.HideValueByDisabling = True
        Me.txtFB_FrageB2_1.IsError = False
        Me.txtFB_FrageB2_1.IsPflichtfeld = False
        Me.txtFB_FrageB2_1.IsReadOnly = False
        Me.txtFB_FrageB2_1.KillValueByDisabling = False
        Me.txtFB_FrageB2_1.Location = New System.Drawing.Point(467, 347)
        Me.txtFB_FrageB2_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageB2_1.Name = "txtFB_FrageB2_1"
        Me.txtFB_FrageB2_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB2_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB2_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageB2_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageB2_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB2_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB2_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB2_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB2_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageB2_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageB2_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageB2_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB2_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB2_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB2_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageB2_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageB2_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB2_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB2_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB2_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageB2_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageB2_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageB2_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageB2_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB2_1.Properties.AutoHeight = False
        Me.txtFB_FrageB2_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB2_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageB2_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageB2_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageB2_1.TabIndex = 19
        '
        'lblFB_FrageB2_1
        '
        Me.lblFB_FrageB2_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB2_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB2_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB2_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB2_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB2_1.Location = New System.Drawing.Point(27, 351)
        Me.lblFB_FrageB2_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB2_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB2_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB2_1.Name = "lblFB_FrageB2_1"
        Me.lblFB_FrageB2_1.Size = New System.Drawing.Size(134, 14)
        Me.lblFB_FrageB2_1.TabIndex = 18
        Me.lblFB_FrageB2_1.Text = "Wenn ja, durch wen?"
        '
        'txtFB_FrageB3_2_1
        '
        Me.txtFB_FrageB3_2_1.EditValue = Nothing
        Me.txtFB_FrageB3_2_1.Enabled = False
        Me.txtFB_FrageB3_2_1.Location = New System.Drawing.Point(467, 643)
        Me.txtFB_FrageB3_2_1.Name = "txtFB_FrageB3_2_1"
        Me.txtFB_FrageB3_2_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB3_2_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB3_2_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB3_2_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFB_FrageB3_2_1.Properties.LookAndFeel.SkinName = "Rentador"
        Me.txtFB_FrageB3_2_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageB3_2_1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFB_FrageB3_2_1.Size = New System.Drawing.Size(100, 24)
        Me.txtFB_FrageB3_2_1.TabIndex = 37
        '
        'lblFB_FrageB3_2_1
        '
        Me.lblFB_FrageB3_2_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB3_2_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB3_2_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB3_2_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB3_2_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB3_2_1.Location = New System.Drawing.Point(27, 647)
        Me.lblFB_FrageB3_2_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB3_2_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB3_2_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB3_2_1.Name = "lblFB_FrageB3_2_1"
        Me.lblFB_FrageB3_2_1.Size = New System.Drawing.Size(410, 28)
        Me.lblFB_FrageB3_2_1.TabIndex = 36
        Me.lblFB_FrageB3_2_1.Text = "Wenn nein, Beschreibung der Wertbehältnisse wird nachgereicht " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bis zum"
        '
        'lblFB_FrageB3_2
        '
        Me.lblFB_FrageB3_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB3_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB3_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB3_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB3_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB3_2.Location = New System.Drawing.Point(27, 615)
        Me.lblFB_FrageB3_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB3_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB3_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB3_2.Name = "lblFB_FrageB3_2"
        Me.lblFB_FrageB3_2.Size = New System.Drawing.Size(400, 14)
        Me.lblFB_FrageB3_2.TabIndex = 34
        Me.lblFB_FrageB3_2.Text = "Wenn ja, ist eine Beschreibung der Wertbehältnisse beigefügt?"
        '
        'optFB_FrageB3_2
        '
        Me.optFB_FrageB3_2.Enabled = False
        Me.optFB_FrageB3_2.Location = New System.Drawing.Point(467, 611)
        Me.optFB_FrageB3_2.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optFB_FrageB3_2.Name = "optFB_FrageB3_2"
        Me.optFB_FrageB3_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageB3_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3_2.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageB3_2.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageB3_2.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageB3_2.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageB3_2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageB3_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageB3_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageB3_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageB3_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageB3_2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageB3_2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageB3_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageB3_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageB3_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageB3_2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageB3_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageB3_2.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageB3_2.TabIndex = 35
        '
        'txtFB_FrageB3_1_1
        '
        Me.txtFB_FrageB3_1_1.EditValue = Nothing
        Me.txtFB_FrageB3_1_1.Enabled = False
        Me.txtFB_FrageB3_1_1.Location = New System.Drawing.Point(467, 571)
        Me.txtFB_FrageB3_1_1.Name = "txtFB_FrageB3_1_1"
        Me.txtFB_FrageB3_1_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB3_1_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB3_1_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB3_1_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFB_FrageB3_1_1.Properties.LookAndFeel.SkinName = "Rentador"
        Me.txtFB_FrageB3_1_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageB3_1_1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFB_FrageB3_1_1.Size = New System.Drawing.Size(100, 24)
        Me.txtFB_FrageB3_1_1.TabIndex = 33
        '
        'lblFB_FrageB3_1_1
        '
        Me.lblFB_FrageB3_1_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB3_1_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB3_1_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB3_1_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB3_1_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB3_1_1.Location = New System.Drawing.Point(27, 575)
        Me.lblFB_FrageB3_1_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB3_1_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB3_1_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB3_1_1.Name = "lblFB_FrageB3_1_1"
        Me.lblFB_FrageB3_1_1.Size = New System.Drawing.Size(372, 28)
        Me.lblFB_FrageB3_1_1.TabIndex = 32
        Me.lblFB_FrageB3_1_1.Text = "Wenn nein, Angaben zum Sicherheitsgrad VdS 261 werden " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nachgereicht bis zu" & _
            "m"
        '
        'lblFB_FrageB3_1
        '
        Me.lblFB_FrageB3_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB3_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB3_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB3_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB3_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB3_1.Location = New System.Drawing.Point(27, 543)
        Me.lblFB_FrageB3_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB3_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB3_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB3_1.Name = "lblFB_FrageB3_1"
        Me.lblFB_FrageB3_1.Size = New System.Drawing.Size(406, 14)
        Me.lblFB_FrageB3_1.TabIndex = 30
        Me.lblFB_FrageB3_1.Text = "Wenn ja, sind Angaben zum Sicherheitsgrad VdS 261 beigefügt?"
        '
        'optFB_FrageB3_1
        '
        Me.optFB_FrageB3_1.Enabled = False
        Me.optFB_FrageB3_1.Location = New System.Drawing.Point(467, 539)
        Me.optFB_FrageB3_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optFB_FrageB3_1.Name = "optFB_FrageB3_1"
        Me.optFB_FrageB3_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageB3_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3_1.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageB3_1.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageB3_1.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageB3_1.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageB3_1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageB3_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageB3_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageB3_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageB3_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageB3_1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageB3_1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageB3_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageB3_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageB3_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageB3_1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageB3_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageB3_1.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageB3_1.TabIndex = 31
        '
        'optFB_FrageB3
        '
        Me.optFB_FrageB3.Location = New System.Drawing.Point(467, 507)
        Me.optFB_FrageB3.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageB3.Name = "optFB_FrageB3"
        Me.optFB_FrageB3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageB3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageB3.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageB3.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageB3.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageB3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageB3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageB3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageB3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageB3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageB3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageB3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageB3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageB3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageB3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageB3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageB3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageB3.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageB3.TabIndex = 29
        '
        'lblFB_FrageB3
        '
        Me.lblFB_FrageB3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB3.Location = New System.Drawing.Point(12, 511)
        Me.lblFB_FrageB3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB3.Name = "lblFB_FrageB3"
        Me.lblFB_FrageB3.Size = New System.Drawing.Size(305, 14)
        Me.lblFB_FrageB3.TabIndex = 28
        Me.lblFB_FrageB3.Text = "3. Ist mindestens ein Wertbehältnis vorhanden?"
        '
        'txtFB_FrageB2_3_1
        '
        Me.txtFB_FrageB2_3_1.EditValue = Nothing
        Me.txtFB_FrageB2_3_1.Enabled = False
        Me.txtFB_FrageB2_3_1.Location = New System.Drawing.Point(467, 475)
        Me.txtFB_FrageB2_3_1.Name = "txtFB_FrageB2_3_1"
        Me.txtFB_FrageB2_3_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB2_3_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB2_3_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB2_3_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFB_FrageB2_3_1.Properties.LookAndFeel.SkinName = "Rentador"
        Me.txtFB_FrageB2_3_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageB2_3_1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFB_FrageB2_3_1.Size = New System.Drawing.Size(100, 24)
        Me.txtFB_FrageB2_3_1.TabIndex = 27
        '
        'lblFB_FrageB2_3_1
        '
        Me.lblFB_FrageB2_3_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB2_3_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB2_3_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB2_3_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB2_3_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB2_3_1.Location = New System.Drawing.Point(27, 479)
        Me.lblFB_FrageB2_3_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB2_3_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB2_3_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB2_3_1.Name = "lblFB_FrageB2_3_1"
        Me.lblFB_FrageB2_3_1.Size = New System.Drawing.Size(431, 14)
        Me.lblFB_FrageB2_3_1.TabIndex = 26
        Me.lblFB_FrageB2_3_1.Text = "Wenn nein, Beschreibung der Bewachung wird nachgereicht bis zum"
        '
        'lblFB_FrageB2_3
        '
        Me.lblFB_FrageB2_3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB2_3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB2_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB2_3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_FrageB2_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB2_3.Location = New System.Drawing.Point(27, 447)
        Me.lblFB_FrageB2_3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB2_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB2_3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB2_3.Name = "lblFB_FrageB2_3"
        Me.lblFB_FrageB2_3.Size = New System.Drawing.Size(369, 14)
        Me.lblFB_FrageB2_3.TabIndex = 24
        Me.lblFB_FrageB2_3.Text = "Wenn ja, ist eine Beschreibung der Bewachung beigefügt?"
        '
        'optFB_FrageB2_3
        '
        Me.optFB_FrageB2_3.Enabled = False
        Me.optFB_FrageB2_3.Location = New System.Drawing.Point(467, 443)
        Me.optFB_FrageB2_3.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optFB_FrageB2_3.Name = "optFB_FrageB2_3"
        Me.optFB_FrageB2_3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageB2_3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB2_3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB2_3.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageB2_3.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageB2_3.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageB2_3.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageB2_3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB2_3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB2_3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB2_3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageB2_3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageB2_3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageB2_3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB2_3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB2_3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB2_3.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageB2_3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageB2_3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageB2_3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB2_3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB2_3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB2_3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageB2_3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageB2_3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageB2_3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB2_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageB2_3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageB2_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageB2_3.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageB2_3.TabIndex = 25
        '
        'txtFB_FrageB2_2_1
        '
        Me.txtFB_FrageB2_2_1.EditValue = Nothing
        Me.txtFB_FrageB2_2_1.Enabled = False
        Me.txtFB_FrageB2_2_1.Location = New System.Drawing.Point(467, 411)
        Me.txtFB_FrageB2_2_1.Name = "txtFB_FrageB2_2_1"
        Me.txtFB_FrageB2_2_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB2_2_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB2_2_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    End Sub

End Class

Partial Public Class panelFragebogenFE
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'optFB_Frage14
        '
        Me.optFB_Frage14.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage14.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage14.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage14.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage14.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage14.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage14.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage14.TabIndex = 64
        '
        'lblFB_Frage14
        '
        Me.lblFB_Frage14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage14.Location = New System.Drawing.Point(12, 1067)
        Me.lblFB_Frage14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage14.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage14.Name = "lblFB_Frage14"
        Me.lblFB_Frage14.Size = New System.Drawing.Size(301, 14)
        Me.lblFB_Frage14.TabIndex = 63
        Me.lblFB_Frage14.Text = "11. Werden brennbare Abfälle täglich beseitigt?"
        '
        'txtFB_Frage12_1
        '
        Me.txtFB_Frage12_1.Enabled = False
        Me.txtFB_Frage12_1.Fehlermeldung = Nothing
        Me.txtFB_Frage12_1.HideValueByDisabling = True
        Me.txtFB_Frage12_1.IsError = False
        Me.txtFB_Frage12_1.IsPflichtfeld = False
        Me.txtFB_Frage12_1.IsReadOnly = False
        Me.txtFB_Frage12_1.KillValueByDisabling = False
        Me.txtFB_Frage12_1.Location = New System.Drawing.Point(467, 940)
        Me.txtFB_Frage12_1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage12_1.Name = "txtFB_Frage12_1"
        Me.txtFB_Frage12_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage12_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage12_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage12_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage12_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage12_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage12_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage12_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage12_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage12_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage12_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage12_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage12_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage12_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage12_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage12_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage12_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage12_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage12_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage12_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage12_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage12_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage12_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage12_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage12_1.Properties.AutoHeight = False
        Me.txtFB_Frage12_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage12_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage12_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage12_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_Frage12_1.TabIndex = 60
        '
        'lblFB_Frage13
        '
        Me.lblFB_Frage13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage13.Location = New System.Drawing.Point(12, 984)
        Me.lblFB_Frage13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage13.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage13.Name = "lblFB_Frage13"
        Me.lblFB_Frage13.Size = New System.Drawing.Size(434, 14)
        Me.lblFB_Frage13.TabIndex = 61
        Me.lblFB_Frage13.Text = "10. Wie ist die Ordnung und Sauberkeit des Betriebes zu beurteilen?"
        '
        'txtFB_Frage11_3
        '
        Me.txtFB_Frage11_3.EditValue = Nothing
        Me.txtFB_Frage11_3.Enabled = False
        Me.txtFB_Frage11_3.Location = New System.Drawing.Point(467, 832)
        Me.txtFB_Frage11_3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage11_3.Name = "txtFB_Frage11_3"
        Me.txtFB_Frage11_3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Frage11_3.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage11_3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage11_3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage11_3.Properties.AutoHeight = False
        Me.txtFB_Frage11_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage11_3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFB_Frage11_3.Properties.LookAndFeel.SkinName = "Rentador"
        Me.txtFB_Frage11_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage11_3.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFB_Frage11_3.Size = New System.Drawing.Size(100, 25)
        Me.txtFB_Frage11_3.TabIndex = 54
        '
        'lblFB_Frage12_1
        '
        Me.lblFB_Frage12_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage12_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage12_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage12_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage12_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage12_1.Location = New System.Drawing.Point(27, 945)
        Me.lblFB_Frage12_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage12_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage12_1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage12_1.Name = "lblFB_Frage12_1"
        Me.lblFB_Frage12_1.Size = New System.Drawing.Size(112, 14)
        Me.lblFB_Frage12_1.TabIndex = 59
        Me.lblFB_Frage12_1.Text = "Wenn ja, welche?"
        '
        'lblFB_Frage11_4
        '
        Me.lblFB_Frage11_4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage11_4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage11_4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage11_4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage11_4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage11_4.Location = New System.Drawing.Point(27, 870)
        Me.lblFB_Frage11_4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage11_4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage11_4.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage11_4.Name = "lblFB_Frage11_4"
        Me.lblFB_Frage11_4.Size = New System.Drawing.Size(247, 14)
        Me.lblFB_Frage11_4.TabIndex = 55
        Me.lblFB_Frage11_4.Text = "Wenn ja, wurden die Mängel beseitigt?"
        '
        'optFB_Frage11_4
        '
        Me.optFB_Frage11_4.Enabled = False
        Me.optFB_Frage11_4.Location = New System.Drawing.Point(467, 865)
        Me.optFB_Frage11_4.Margin = New System.Windows.Forms.Padding(4)
        Me.optFB_Frage11_4.Name = "optFB_Frage11_4"
        Me.optFB_Frage11_4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage11_4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_4.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage11_4.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage11_4.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage11_4.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage11_4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage11_4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage11_4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage11_4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_4.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage11_4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage11_4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage11_4.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11_4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11_4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage11_4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage11_4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage11_4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11_4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage11_4.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage11_4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage11_4.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage11_4.TabIndex = 56
        '
        'lblFB_Frage11_3
        '
        Me.lblFB_Frage11_3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage11_3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage11_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage11_3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage11_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage11_3.Location = New System.Drawing.Point(27, 837)
        Me.lblFB_Frage11_3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage11_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage11_3.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage11_3.Name = "lblFB_Frage11_3"
        Me.lblFB_Frage11_3.Size = New System.Drawing.Size(275, 14)
        Me.lblFB_Frage11_3.TabIndex = 53
        Me.lblFB_Frage11_3.Text = "Wenn ja, wann erfolgte die letzte Revision?"
        '
        'lblFB_Frage11_1
        '
        Me.lblFB_Frage11_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage11_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage11_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage11_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage11_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage11_1.Location = New System.Drawing.Point(27, 771)
        Me.lblFB_Frage11_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage11_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage11_1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage11_1.Name = "lblFB_Frage11_1"
        Me.lblFB_Frage11_1.Size = New System.Drawing.Size(134, 14)
        Me.lblFB_Frage11_1.TabIndex = 49
        Me.lblFB_Frage11_1.Text = "Wenn ja, durch wen?"
        '
        'lblFB_Frage10
        '
        Me.lblFB_Frage10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage10.Location = New System.Drawing.Point(12, 699)
        Me.lblFB_Frage10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage10.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage10.Name = "lblFB_Frage10"
        Me.lblFB_Frage10.Size = New System.Drawing.Size(299, 14)
        Me.lblFB_Frage10.TabIndex = 44
        Me.lblFB_Frage10.Text = "7. Entfernung Feuerwehr zum Versicherungsort"
        '
        'lblFB_Frage11
        '
        Me.lblFB_Frage11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage11.Location = New System.Drawing.Point(12, 733)
        Me.lblFB_Frage11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage11.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage11.Name = "lblFB_Frage11"
        Me.lblFB_Frage11.Size = New System.Drawing.Size(385, 28)
        Me.lblFB_Frage11.TabIndex = 47
        Me.lblFB_Frage11.Text = "8. Erfolgt eine regelmäßige Revision der elektrischen Anlagen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    bzw. Installationen?"
        '
        'optFB_Frage11
        '
        Me.optFB_Frage11.Location = New System.Drawing.Point(467, 733)
        Me.optFB_Frage11.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage11.Name = "optFB_Frage11"
        Me.optFB_Frage11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage11.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage11.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage11.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage11.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage11.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage11.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage11.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage11.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage11.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage11.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage11.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage11.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage11.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage11.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage11.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage11.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage11.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage11.TabIndex = 48
        '
        'lblFB_Frage9
        '
        Me.lblFB_Frage9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage9.Location = New System.Drawing.Point(12, 660)
        Me.lblFB_Frage9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage9.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage9.Name = "lblFB_Frage9"
        Me.lblFB_Frage9.Size = New System.Drawing.Size(208, 14)
        Me.lblFB_Frage9.TabIndex = 42
        Me.lblFB_Frage9.Text = "6. Art der öffentlichen Feuerwehr"
        '
        'unitFB_Frage10
        '
        Me.unitFB_Frage10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Frage10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Frage10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Frage10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFB_Frage10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitFB_Frage10.Location = New System.Drawing.Point(511, 698)
        Me.unitFB_Frage10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Frage10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Frage10.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitFB_Frage10.Name = "unitFB_Frage10"
        Me.unitFB_Frage10.Size = New System.Drawing.Size(18, 14)
        Me.unitFB_Frage10.TabIndex = 46
        Me.unitFB_Frage10.Text = "km"
        '
        'txtFB_Frage6_5_1
        '
        Me.txtFB_Frage6_5_1.Enabled = False
        Me.txtFB_Frage6_5_1.Fehlermeldung = Nothing
        Me.txtFB_Frage6_5_1.HideValueByDisabling = True
        Me.txtFB_Frage6_5_1.IsError = False
        Me.txtFB_Frage6_5_1.IsPflichtfeld = False
        Me.txtFB_Frage6_5_1.IsReadOnly = False
        Me.txtFB_Frage6_5_1.KillValueByDisabling = False
        Me.txtFB_Frage6_5_1.Location = New System.Drawing.Point(467, 521)
        Me.txtFB_Frage6_5_1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage6_5_1.Name = "txtFB_Frage6_5_1"
        Me.txtFB_Frage6_5_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage6_5_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage6_5_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage6_5_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage6_5_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage6_5_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage6_5_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage6_5_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage6_5_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage6_5_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage6_5_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage6_5_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage6_5_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage6_5_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage6_5_1.Properties.AutoHeight = False
        Me.txtFB_Frage6_5_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage6_5_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage6_5_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage6_5_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_Frage6_5_1.TabIndex = 37
        '
        'lblFB_Frage8
        '
        Me.lblFB_Frage8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage8.Location = New System.Drawing.Point(12, 565)
        Me.lblFB_Frage8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage8.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage8.Name = "lblFB_Frage8"
        Me.lblFB_Frage8.Size = New System.Drawing.Size(248, 14)
        Me.lblFB_Frage8.TabIndex = 38
        Me.lblFB_Frage8.Text = "5. Sind Löscheinrichtungen vorhanden?"
        '
        'lblFB_Frage6_5
        '
        Me.lblFB_Frage6_5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage6_5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage6_5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage6_5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage6_5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage6_5.Location = New System.Drawing.Point(27, 493)
        Me.lblFB_Frage6_5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage6_5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage6_5.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage6_5.Name = "lblFB_Frage6_5"
        Me.lblFB_Frage6_5.Size = New System.Drawing.Size(280, 14)
        Me.lblFB_Frage6_5.TabIndex = 34
        Me.lblFB_Frage6_5.Text = "Wenn ja, erfolgt eine Alarmweiterschaltung?"
        '
        'lblFB_Frage6_5_1
        '
        Me.lblFB_Frage6_5_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage6_5_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage6_5_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage6_5_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage6_5_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage6_5_1.Location = New System.Drawing.Point(27, 526)
        Me.lblFB_Frage6_5_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage6_5_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage6_5_1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage6_5_1.Name = "lblFB_Frage6_5_1"
        Me.lblFB_Frage6_5_1.Size = New System.Drawing.Size(315, 14)
        Me.lblFB_Frage6_5_1.TabIndex = 36
        Me.lblFB_Frage6_5_1.Text = "Wenn eine Alarmweiterschaltung erfolgt, an wen?"
        '
        'lblFB_Frage6_2
        '
        Me.lblFB_Frage6_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage6_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage6_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage6_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Frage6_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage6_2.Location = New System.Drawing.Point(27, 351)
        Me.lblFB_Frage6_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage6_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage6_2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage6_2.Name = "lblFB_Frage6_2"
        Me.lblFB_Frage6_2.Size = New System.Drawing.Size(313, 28)
        Me.lblFB_Frage6_2.TabIndex = 26
        Me.lblFB_Frage6_2.Text = "Wenn ja, wo ist die Brandmeldeanlage installiert?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Buchstabe Lageplan)"
        '
        'txtFB_Frage6_3
        '
        Me.txtFB_Frage6_3.EditValue = Nothing
        Me.txtFB_Frage6_3.Enabled = False
        Me.txtFB_Frage6_3.Location = New System.Drawing.Point(467, 382)
        Me.txtFB_Frage6_3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage6_3.Name = "txtFB_Frage6_3"
        Me.txtFB_Frage6_3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Frage6_3.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage6_3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage6_3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage6_3.Properties.AutoHeight = False
        Me.txtFB_Frage6_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage6_3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFB_Frage6_3.Properties.LookAndFeel.SkinName = "Rentador"
        Me.txtFB_Frage6_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage6_3.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFB_Frage6_3.Size = New System.Drawing.Size(100, 25)
        Me.txtFB_Frage6_3.TabIndex = 29
        '
        'optFB_Frage6_5
        '
        Me.optFB_Frage6_5.Enabled = False
        Me.optFB_Frage6_5.Location = New System.Drawing.Point(467, 488)
        Me.optFB_Frage6_5.Margin = New System.Windows.Forms.Padding(4)
        Me.optFB_Frage6_5.Name = "optFB_Frage6_5"
        Me.optFB_Frage6_5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage6_5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_5.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage6_5.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage6_5.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage6_5.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage6_5.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage6_5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage6_5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage6_5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_5.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage6_5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage6_5.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage6_5.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage6_5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage6_5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage6_5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage6_5.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "nein")})
        Me.optFB_Frage6_5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage6_5.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage6_5.TabIndex = 35
        '
        'lblFB_Frage6
        '
        Me.lblFB_Frage6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    End Sub

End Class

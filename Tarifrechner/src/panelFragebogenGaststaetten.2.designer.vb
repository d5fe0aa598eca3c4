Partial Class panelFragebogenGaststaetten
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblFB_UnterpaechterAnschrift
        '
        Me.lblFB_UnterpaechterAnschrift.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_UnterpaechterAnschrift.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_UnterpaechterAnschrift.Name = "lblFB_UnterpaechterAnschrift"
        Me.lblFB_UnterpaechterAnschrift.Size = New System.Drawing.Size(410, 14)
        Me.lblFB_UnterpaechterAnschrift.TabIndex = 12
        Me.lblFB_UnterpaechterAnschrift.Text = "Wenn ja, geben Sie die Anschrift des Pächters/Unterpächters an."
        '
        'txtFB_UnterpaechterName
        '
        Me.txtFB_UnterpaechterName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFB_UnterpaechterName.Enabled = False
        Me.txtFB_UnterpaechterName.Fehlermeldung = Nothing
        Me.txtFB_UnterpaechterName.HideValueByDisabling = True
        Me.txtFB_UnterpaechterName.IsError = False
        Me.txtFB_UnterpaechterName.IsPflichtfeld = False
        Me.txtFB_UnterpaechterName.IsReadOnly = False
        Me.txtFB_UnterpaechterName.KillValueByDisabling = False
        Me.txtFB_UnterpaechterName.Location = New System.Drawing.Point(468, 187)
        Me.txtFB_UnterpaechterName.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_UnterpaechterName.Name = "txtFB_UnterpaechterName"
        Me.txtFB_UnterpaechterName.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_UnterpaechterName.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_UnterpaechterName.Properties.Appearance.Options.UseFont = True
        Me.txtFB_UnterpaechterName.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_UnterpaechterName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_UnterpaechterName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_UnterpaechterName.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_UnterpaechterName.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_UnterpaechterName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_UnterpaechterName.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_UnterpaechterName.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_UnterpaechterName.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_UnterpaechterName.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_UnterpaechterName.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_UnterpaechterName.Properties.AutoHeight = False
        Me.txtFB_UnterpaechterName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_UnterpaechterName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_UnterpaechterName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_UnterpaechterName.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_UnterpaechterName.TabIndex = 11
        Me.txtFB_UnterpaechterName.ToolTip = "z.B. ""von Juni bis August"" oder ""15.12.-06.01."" oder ""während der Sommerpause"""
        '
        'lblFB_UnterpaechterName
        '
        Me.lblFB_UnterpaechterName.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_UnterpaechterName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_UnterpaechterName.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_UnterpaechterName.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_UnterpaechterName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_UnterpaechterName.Location = New System.Drawing.Point(24, 192)
        Me.lblFB_UnterpaechterName.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_UnterpaechterName.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_UnterpaechterName.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_UnterpaechterName.Name = "lblFB_UnterpaechterName"
        Me.lblFB_UnterpaechterName.Size = New System.Drawing.Size(251, 14)
        Me.lblFB_UnterpaechterName.TabIndex = 10
        Me.lblFB_UnterpaechterName.Text = "Wenn ja, an wen? (Name des Pächters)"
        '
        'optFB_Unterverpachtet
        '
        Me.optFB_Unterverpachtet.Location = New System.Drawing.Point(468, 155)
        Me.optFB_Unterverpachtet.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_Unterverpachtet.Name = "optFB_Unterverpachtet"
        Me.optFB_Unterverpachtet.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Unterverpachtet.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Unterverpachtet.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Unterverpachtet.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Unterverpachtet.Properties.Appearance.Options.UseFont = True
        Me.optFB_Unterverpachtet.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Unterverpachtet.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Unterverpachtet.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Unterverpachtet.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Unterverpachtet.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Unterverpachtet.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Unterverpachtet.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Unterverpachtet.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Unterverpachtet.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Unterverpachtet.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Unterverpachtet.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Unterverpachtet.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Unterverpachtet.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Unterverpachtet.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Unterverpachtet.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Unterverpachtet.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Unterverpachtet.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Unterverpachtet.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Unterverpachtet.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Unterverpachtet.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Unterverpachtet.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Unterverpachtet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Unterverpachtet.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Unterverpachtet.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Unterverpachtet.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Unterverpachtet.TabIndex = 9
        '
        'lblFB_Unterverpachtet
        '
        Me.lblFB_Unterverpachtet.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Unterverpachtet.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Unterverpachtet.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Unterverpachtet.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Unterverpachtet.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Unterverpachtet.Location = New System.Drawing.Point(13, 159)
        Me.lblFB_Unterverpachtet.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Unterverpachtet.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Unterverpachtet.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Unterverpachtet.Name = "lblFB_Unterverpachtet"
        Me.lblFB_Unterverpachtet.Size = New System.Drawing.Size(277, 14)
        Me.lblFB_Unterverpachtet.TabIndex = 8
        Me.lblFB_Unterverpachtet.Text = "Ist der Betrieb verpachtet/unterverpachtet?"
        '
        'lblFB_Besitz_Einrichtung
        '
        Me.lblFB_Besitz_Einrichtung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Besitz_Einrichtung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Besitz_Einrichtung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Besitz_Einrichtung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Besitz_Einrichtung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Besitz_Einrichtung.Location = New System.Drawing.Point(13, 94)
        Me.lblFB_Besitz_Einrichtung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Besitz_Einrichtung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Besitz_Einrichtung.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Besitz_Einrichtung.Name = "lblFB_Besitz_Einrichtung"
        Me.lblFB_Besitz_Einrichtung.Size = New System.Drawing.Size(251, 14)
        Me.lblFB_Besitz_Einrichtung.TabIndex = 4
        Me.lblFB_Besitz_Einrichtung.Text = "Besitzverhältnis der Betriebseinrichtung"
        '
        'txtFB_Besitz_EinrichtungSeit
        '
        Me.txtFB_Besitz_EinrichtungSeit.EditValue = Nothing
        Me.txtFB_Besitz_EinrichtungSeit.Location = New System.Drawing.Point(468, 123)
        Me.txtFB_Besitz_EinrichtungSeit.Name = "txtFB_Besitz_EinrichtungSeit"
        Me.txtFB_Besitz_EinrichtungSeit.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Besitz_EinrichtungSeit.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Besitz_EinrichtungSeit.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Besitz_EinrichtungSeit.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Besitz_EinrichtungSeit.Properties.AutoHeight = False
        Me.txtFB_Besitz_EinrichtungSeit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Besitz_EinrichtungSeit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFB_Besitz_EinrichtungSeit.Properties.LookAndFeel.SkinName = "Rentador"
        Me.txtFB_Besitz_EinrichtungSeit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Besitz_EinrichtungSeit.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.txtFB_Besitz_EinrichtungSeit.Size = New System.Drawing.Size(100, 25)
        Me.txtFB_Besitz_EinrichtungSeit.TabIndex = 7
        '
        'lblFB_Besitz_EinrichtungSeit
        '
        Me.lblFB_Besitz_EinrichtungSeit.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Besitz_EinrichtungSeit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Besitz_EinrichtungSeit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Besitz_EinrichtungSeit.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Besitz_EinrichtungSeit.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Besitz_EinrichtungSeit.Location = New System.Drawing.Point(27, 127)
        Me.lblFB_Besitz_EinrichtungSeit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Besitz_EinrichtungSeit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Besitz_EinrichtungSeit.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Besitz_EinrichtungSeit.Name = "lblFB_Besitz_EinrichtungSeit"
        Me.lblFB_Besitz_EinrichtungSeit.Size = New System.Drawing.Size(191, 14)
        Me.lblFB_Besitz_EinrichtungSeit.TabIndex = 6
        Me.lblFB_Besitz_EinrichtungSeit.Text = "Besitzverhältnis bestehen seit"
        '
        'txtFB_Besitz_RaeumeSeit
        '
        Me.txtFB_Besitz_RaeumeSeit.EditValue = Nothing
        Me.txtFB_Besitz_RaeumeSeit.Location = New System.Drawing.Point(468, 59)
        Me.txtFB_Besitz_RaeumeSeit.Name = "txtFB_Besitz_RaeumeSeit"
        Me.txtFB_Besitz_RaeumeSeit.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Besitz_RaeumeSeit.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Besitz_RaeumeSeit.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Besitz_RaeumeSeit.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Besitz_RaeumeSeit.Properties.AutoHeight = False
        Me.txtFB_Besitz_RaeumeSeit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Besitz_RaeumeSeit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFB_Besitz_RaeumeSeit.Properties.LookAndFeel.SkinName = "Rentador"
        Me.txtFB_Besitz_RaeumeSeit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Besitz_RaeumeSeit.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.txtFB_Besitz_RaeumeSeit.Size = New System.Drawing.Size(100, 25)
        Me.txtFB_Besitz_RaeumeSeit.TabIndex = 3
        '
        'optFB_Besitz_Raeume
        '
        Me.optFB_Besitz_Raeume.Location = New System.Drawing.Point(467, 27)
        Me.optFB_Besitz_Raeume.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optFB_Besitz_Raeume.Name = "optFB_Besitz_Raeume"
        Me.optFB_Besitz_Raeume.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Besitz_Raeume.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Besitz_Raeume.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Besitz_Raeume.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Besitz_Raeume.Properties.Appearance.Options.UseFont = True
        Me.optFB_Besitz_Raeume.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Besitz_Raeume.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Besitz_Raeume.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Besitz_Raeume.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Besitz_Raeume.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Besitz_Raeume.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Besitz_Raeume.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Besitz_Raeume.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Besitz_Raeume.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Besitz_Raeume.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Besitz_Raeume.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Besitz_Raeume.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Besitz_Raeume.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Besitz_Raeume.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Besitz_Raeume.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Besitz_Raeume.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Besitz_Raeume.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Besitz_Raeume.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Besitz_Raeume.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Besitz_Raeume.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Besitz_Raeume.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Besitz_Raeume.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Besitz_Raeume.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Eigentümer"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Pächter")})
        Me.optFB_Besitz_Raeume.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Besitz_Raeume.Size = New System.Drawing.Size(209, 25)
        Me.optFB_Besitz_Raeume.TabIndex = 1
        '
        'lblFB_Besitz_RaeumeSeit
        '
        Me.lblFB_Besitz_RaeumeSeit.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Besitz_RaeumeSeit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Besitz_RaeumeSeit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Besitz_RaeumeSeit.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Besitz_RaeumeSeit.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Besitz_RaeumeSeit.Location = New System.Drawing.Point(27, 63)
        Me.lblFB_Besitz_RaeumeSeit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Besitz_RaeumeSeit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Besitz_RaeumeSeit.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Besitz_RaeumeSeit.Name = "lblFB_Besitz_RaeumeSeit"
        Me.lblFB_Besitz_RaeumeSeit.Size = New System.Drawing.Size(191, 14)
        Me.lblFB_Besitz_RaeumeSeit.TabIndex = 2
        Me.lblFB_Besitz_RaeumeSeit.Text = "Besitzverhältnis bestehen seit"
        '
        'lblFB_Besitz_Raeume
        '
        Me.lblFB_Besitz_Raeume.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Besitz_Raeume.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Besitz_Raeume.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Besitz_Raeume.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Besitz_Raeume.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Besitz_Raeume.Location = New System.Drawing.Point(12, 31)
        Me.lblFB_Besitz_Raeume.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Besitz_Raeume.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Besitz_Raeume.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Besitz_Raeume.Name = "lblFB_Besitz_Raeume"
        Me.lblFB_Besitz_Raeume.Size = New System.Drawing.Size(309, 14)
        Me.lblFB_Besitz_Raeume.TabIndex = 0
        Me.lblFB_Besitz_Raeume.Text = "Besitzverhältnis der Versicherungsräumlichkeiten"
        '
        'grpFB_Veranstaltungen
        '
        Me.grpFB_Veranstaltungen.AktivesPanel = False
        Me.grpFB_Veranstaltungen.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpFB_Veranstaltungen.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpFB_Veranstaltungen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFB_Veranstaltungen.Appearance.Options.UseBackColor = True
        Me.grpFB_Veranstaltungen.Appearance.Options.UseBorderColor = True
        Me.grpFB_Veranstaltungen.Appearance.Options.UseFont = True
        Me.grpFB_Veranstaltungen.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFB_Veranstaltungen.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpFB_Veranstaltungen.AppearanceCaption.Options.UseFont = True
        Me.grpFB_Veranstaltungen.AppearanceCaption.Options.UseForeColor = True
        Me.grpFB_Veranstaltungen.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpFB_Veranstaltungen.Controls.Add(Me.txtFB_VeranstaltungenArt)
        Me.grpFB_Veranstaltungen.Controls.Add(Me.optFB_Animierdamen)
        Me.grpFB_Veranstaltungen.Controls.Add(Me.lblFB_Animierdamen)
        Me.grpFB_Veranstaltungen.Controls.Add(Me.txtFB_VeranstaltungenAnzahl)
        Me.grpFB_Veranstaltungen.Controls.Add(Me.lblFB_VeranstaltungenArt)
        Me.grpFB_Veranstaltungen.Controls.Add(Me.optFB_Veranstaltungen)
        Me.grpFB_Veranstaltungen.Controls.Add(Me.lblFB_VeranstaltungenAnzahl)
        Me.grpFB_Veranstaltungen.Controls.Add(Me.lblFB_Veranstaltungen)
        Me.grpFB_Veranstaltungen.Label = "Veranstaltungen"
        Me.grpFB_Veranstaltungen.Location = New System.Drawing.Point(1, 388)
        Me.grpFB_Veranstaltungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpFB_Veranstaltungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpFB_Veranstaltungen.Margin = New System.Windows.Forms.Padding(5)
        Me.grpFB_Veranstaltungen.Name = "grpFB_Veranstaltungen"
        Me.grpFB_Veranstaltungen.Padding = New System.Windows.Forms.Padding(5)
        Me.grpFB_Veranstaltungen.Size = New System.Drawing.Size(943, 167)
        Me.grpFB_Veranstaltungen.TabIndex = 7
        Me.grpFB_Veranstaltungen.UseDisabledStatePainter = False
        '
        'txtFB_VeranstaltungenArt
        '
        Me.txtFB_VeranstaltungenArt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFB_VeranstaltungenArt.Fehlermeldung = Nothing
        Me.txtFB_VeranstaltungenArt.IsError = False
        Me.txtFB_VeranstaltungenArt.IsPflichtfeld = False
        Me.txtFB_VeranstaltungenArt.IsReadOnly = False
        Me.txtFB_VeranstaltungenArt.Location = New System.Drawing.Point(467, 95)
        Me.txtFB_VeranstaltungenArt.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_VeranstaltungenArt.Name = "txtFB_VeranstaltungenArt"
        Me.txtFB_VeranstaltungenArt.OnlyListentries = True
        Me.txtFB_VeranstaltungenArt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VeranstaltungenArt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VeranstaltungenArt.Properties.Appearance.Options.UseFont = True
        Me.txtFB_VeranstaltungenArt.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_VeranstaltungenArt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_VeranstaltungenArt.Properties.AutoHeight = False
        Me.txtFB_VeranstaltungenArt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_VeranstaltungenArt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFB_VeranstaltungenArt.Properties.Items.AddRange(New Object() {"öffentliche Tanzveranstaltung", "Veranstaltung mit Livemusik", "geschlossene Gesellschaften (Familien-/Vereinsfeiern)", "Striptease/Tabledance"})
        Me.txtFB_VeranstaltungenArt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_VeranstaltungenArt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_VeranstaltungenArt.ShowErrorMsg = True
        Me.txtFB_VeranstaltungenArt.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_VeranstaltungenArt.TabIndex = 5
        Me.txtFB_VeranstaltungenArt.ToolTip = "Wählen Sie einen Eintrag aus der Liste oder erfassen Sie manuell einen sonstigen" & _
            " Eintrag."
        Me.txtFB_VeranstaltungenArt.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.txtFB_VeranstaltungenArt.ToolTipTitle = "Art sind die Veranstaltungen"
        '
        'optFB_Animierdamen
        '
        Me.optFB_Animierdamen.Location = New System.Drawing.Point(467, 127)
        Me.optFB_Animierdamen.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_Animierdamen.Name = "optFB_Animierdamen"
        Me.optFB_Animierdamen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Animierdamen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Animierdamen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Animierdamen.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Animierdamen.Properties.Appearance.Options.UseFont = True
        Me.optFB_Animierdamen.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Animierdamen.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Animierdamen.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Animierdamen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Animierdamen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Animierdamen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Animierdamen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Animierdamen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Animierdamen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Animierdamen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Animierdamen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Animierdamen.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Animierdamen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Animierdamen.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Animierdamen.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Animierdamen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Animierdamen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Animierdamen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Animierdamen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Animierdamen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Animierdamen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Animierdamen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Animierdamen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Animierdamen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Animierdamen.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Animierdamen.TabIndex = 7
        '
        'lblFB_Animierdamen
        '
        Me.lblFB_Animierdamen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Animierdamen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Animierdamen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Animierdamen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Animierdamen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Animierdamen.Location = New System.Drawing.Point(12, 131)
        Me.lblFB_Animierdamen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Animierdamen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Animierdamen.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Animierdamen.Name = "lblFB_Animierdamen"
        Me.lblFB_Animierdamen.Size = New System.Drawing.Size(224, 14)
        Me.lblFB_Animierdamen.TabIndex = 6
        Me.lblFB_Animierdamen.Text = "Werden Animierdamen beschäftigt?"
        '
        'txtFB_VeranstaltungenAnzahl
        '
        Me.txtFB_VeranstaltungenAnzahl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFB_VeranstaltungenAnzahl.Enabled = False
        Me.txtFB_VeranstaltungenAnzahl.Fehlermeldung = Nothing
        Me.txtFB_VeranstaltungenAnzahl.HideValueByDisabling = True
        Me.txtFB_VeranstaltungenAnzahl.IsError = False
        Me.txtFB_VeranstaltungenAnzahl.IsPflichtfeld = False
        Me.txtFB_VeranstaltungenAnzahl.IsReadOnly = False
        Me.txtFB_VeranstaltungenAnzahl.KillValueByDisabling = False
        Me.txtFB_VeranstaltungenAnzahl.Location = New System.Drawing.Point(467, 59)
        Me.txtFB_VeranstaltungenAnzahl.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_VeranstaltungenAnzahl.Name = "txtFB_VeranstaltungenAnzahl"
        Me.txtFB_VeranstaltungenAnzahl.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VeranstaltungenAnzahl.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VeranstaltungenAnzahl.Properties.Appearance.Options.UseFont = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    End Sub

End Class

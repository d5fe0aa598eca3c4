Partial Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl


    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelVersicherungsumfangBetrieb))
        '
        'cmbGebaeudeart
        '
        Me.cmbGebaeudeart.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbGebaeudeart.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGebaeudeart.Properties.AutoHeight = False
        Me.cmbGebaeudeart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbGebaeudeart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGebaeudeart.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbGebaeudeart.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbGebaeudeart.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbGebaeudeart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGebaeudeart.ShowErrorMsg = True
        Me.cmbGebaeudeart.Size = New System.Drawing.Size(520, 25)
        Me.cmbGebaeudeart.TabIndex = 1
        '
        'grpBetriebAngaben
        '
        Me.grpBetriebAngaben.AktivesPanel = False
        Me.grpBetriebAngaben.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpBetriebAngaben.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpBetriebAngaben.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBetriebAngaben.Appearance.Options.UseBackColor = True
        Me.grpBetriebAngaben.Appearance.Options.UseBorderColor = True
        Me.grpBetriebAngaben.Appearance.Options.UseFont = True
        Me.grpBetriebAngaben.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBetriebAngaben.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpBetriebAngaben.AppearanceCaption.Options.UseFont = True
        Me.grpBetriebAngaben.AppearanceCaption.Options.UseForeColor = True
        Me.grpBetriebAngaben.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBetriebAngaben.Controls.Add(Me.txtKompetenztraegerAnnahme)
        Me.grpBetriebAngaben.Controls.Add(Me.lblKompetenztraegerAnnahme)
        Me.grpBetriebAngaben.Controls.Add(Me.lblKompetenztraegerBeitrag)
        Me.grpBetriebAngaben.Controls.Add(Me.txtKompetenztraegerBeitrag)
        Me.grpBetriebAngaben.Controls.Add(Me.lblBetriebsartenbeschreibung)
        Me.grpBetriebAngaben.Controls.Add(Me.txtBetriebsartenbeschreibung)
        Me.grpBetriebAngaben.Controls.Add(Me.txtWichtigeHinweise)
        Me.grpBetriebAngaben.Controls.Add(Me.lblWichtigeHinweise)
        Me.grpBetriebAngaben.Label = "Weitere Angaben zum Betrieb"
        Me.grpBetriebAngaben.Location = New System.Drawing.Point(0, 915)
        Me.grpBetriebAngaben.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBetriebAngaben.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBetriebAngaben.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBetriebAngaben.Name = "grpBetriebAngaben"
        Me.grpBetriebAngaben.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBetriebAngaben.Size = New System.Drawing.Size(944, 191)
        Me.grpBetriebAngaben.TabIndex = 5
        Me.grpBetriebAngaben.UseDisabledStatePainter = False
        '
        'txtKompetenztraegerAnnahme
        '
        Me.txtKompetenztraegerAnnahme.Fehlermeldung = Nothing
        Me.txtKompetenztraegerAnnahme.HideValueByDisabling = True
        Me.txtKompetenztraegerAnnahme.IsError = False
        Me.txtKompetenztraegerAnnahme.IsPflichtfeld = False
        Me.txtKompetenztraegerAnnahme.IsReadOnly = False
        Me.txtKompetenztraegerAnnahme.KillValueByDisabling = False
        Me.txtKompetenztraegerAnnahme.Location = New System.Drawing.Point(417, 151)
        Me.txtKompetenztraegerAnnahme.Margin = New System.Windows.Forms.Padding(3, 7, 3, 4)
        Me.txtKompetenztraegerAnnahme.Name = "txtKompetenztraegerAnnahme"
        Me.txtKompetenztraegerAnnahme.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKompetenztraegerAnnahme.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtKompetenztraegerAnnahme.Properties.Appearance.Options.UseFont = True
        Me.txtKompetenztraegerAnnahme.Properties.Appearance.Options.UseForeColor = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtKompetenztraegerAnnahme.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKompetenztraegerAnnahme.Properties.AutoHeight = False
        Me.txtKompetenztraegerAnnahme.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtKompetenztraegerAnnahme.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtKompetenztraegerAnnahme.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtKompetenztraegerAnnahme.Properties.MaxLength = 80
        Me.txtKompetenztraegerAnnahme.Size = New System.Drawing.Size(520, 25)
        Me.txtKompetenztraegerAnnahme.TabIndex = 26
        '
        'lblKompetenztraegerAnnahme
        '
        Me.lblKompetenztraegerAnnahme.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblKompetenztraegerAnnahme.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblKompetenztraegerAnnahme.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblKompetenztraegerAnnahme.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblKompetenztraegerAnnahme.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblKompetenztraegerAnnahme.Location = New System.Drawing.Point(12, 156)
        Me.lblKompetenztraegerAnnahme.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblKompetenztraegerAnnahme.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblKompetenztraegerAnnahme.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblKompetenztraegerAnnahme.Name = "lblKompetenztraegerAnnahme"
        Me.lblKompetenztraegerAnnahme.Size = New System.Drawing.Size(393, 14)
        Me.lblKompetenztraegerAnnahme.TabIndex = 25
        Me.lblKompetenztraegerAnnahme.Text = "Vereinbarungen über die Risikoannahme wurden getroffen mit"
        '
        'lblKompetenztraegerBeitrag
        '
        Me.lblKompetenztraegerBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblKompetenztraegerBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblKompetenztraegerBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblKompetenztraegerBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblKompetenztraegerBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblKompetenztraegerBeitrag.Location = New System.Drawing.Point(12, 124)
        Me.lblKompetenztraegerBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblKompetenztraegerBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblKompetenztraegerBeitrag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblKompetenztraegerBeitrag.Name = "lblKompetenztraegerBeitrag"
        Me.lblKompetenztraegerBeitrag.Size = New System.Drawing.Size(317, 14)
        Me.lblKompetenztraegerBeitrag.TabIndex = 23
        Me.lblKompetenztraegerBeitrag.Text = "Vereinbarungen zum Beitrag wurden getroffen mit"
        '
        'txtKompetenztraegerBeitrag
        '
        Me.txtKompetenztraegerBeitrag.Fehlermeldung = Nothing
        Me.txtKompetenztraegerBeitrag.HideValueByDisabling = True
        Me.txtKompetenztraegerBeitrag.IsError = False
        Me.txtKompetenztraegerBeitrag.IsPflichtfeld = False
        Me.txtKompetenztraegerBeitrag.IsReadOnly = False
        Me.txtKompetenztraegerBeitrag.KillValueByDisabling = False
        Me.txtKompetenztraegerBeitrag.Location = New System.Drawing.Point(417, 119)
        Me.txtKompetenztraegerBeitrag.Margin = New System.Windows.Forms.Padding(3, 7, 3, 4)
        Me.txtKompetenztraegerBeitrag.Name = "txtKompetenztraegerBeitrag"
        Me.txtKompetenztraegerBeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKompetenztraegerBeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtKompetenztraegerBeitrag.Properties.Appearance.Options.UseFont = True
        Me.txtKompetenztraegerBeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtKompetenztraegerBeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKompetenztraegerBeitrag.Properties.AutoHeight = False
        Me.txtKompetenztraegerBeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtKompetenztraegerBeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtKompetenztraegerBeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtKompetenztraegerBeitrag.Properties.MaxLength = 80
        Me.txtKompetenztraegerBeitrag.Size = New System.Drawing.Size(520, 25)
        Me.txtKompetenztraegerBeitrag.TabIndex = 24
        '
        'lblBetriebsartenbeschreibung
        '
        Me.lblBetriebsartenbeschreibung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBetriebsartenbeschreibung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBetriebsartenbeschreibung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBetriebsartenbeschreibung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBetriebsartenbeschreibung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBetriebsartenbeschreibung.Location = New System.Drawing.Point(12, 35)
        Me.lblBetriebsartenbeschreibung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBetriebsartenbeschreibung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBetriebsartenbeschreibung.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBetriebsartenbeschreibung.Name = "lblBetriebsartenbeschreibung"
        Me.lblBetriebsartenbeschreibung.Size = New System.Drawing.Size(404, 14)
        Me.lblBetriebsartenbeschreibung.TabIndex = 0
        Me.lblBetriebsartenbeschreibung.Text = "Abweichende Betriebsart/erw. Betriebsartenbeschreibung"
        '
        'txtBetriebsartenbeschreibung
        '
        Me.txtBetriebsartenbeschreibung.Fehlermeldung = Nothing
        Me.txtBetriebsartenbeschreibung.HideValueByDisabling = True
        Me.txtBetriebsartenbeschreibung.IsError = False
        Me.txtBetriebsartenbeschreibung.IsPflichtfeld = False
        Me.txtBetriebsartenbeschreibung.IsReadOnly = False
        Me.txtBetriebsartenbeschreibung.KillValueByDisabling = False
        Me.txtBetriebsartenbeschreibung.Location = New System.Drawing.Point(417, 30)
        Me.txtBetriebsartenbeschreibung.Margin = New System.Windows.Forms.Padding(3, 7, 3, 4)
        Me.txtBetriebsartenbeschreibung.Name = "txtBetriebsartenbeschreibung"
        Me.txtBetriebsartenbeschreibung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBetriebsartenbeschreibung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtBetriebsartenbeschreibung.Properties.Appearance.Options.UseFont = True
        Me.txtBetriebsartenbeschreibung.Properties.Appearance.Options.UseForeColor = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBetriebsartenbeschreibung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBetriebsartenbeschreibung.Properties.AutoHeight = False
        Me.txtBetriebsartenbeschreibung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtBetriebsartenbeschreibung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtBetriebsartenbeschreibung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtBetriebsartenbeschreibung.Properties.MaxLength = 80
        Me.txtBetriebsartenbeschreibung.Size = New System.Drawing.Size(520, 25)
        Me.txtBetriebsartenbeschreibung.TabIndex = 1
        '
        'txtWichtigeHinweise
        '
        Me.txtWichtigeHinweise.Location = New System.Drawing.Point(417, 62)
        Me.txtWichtigeHinweise.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWichtigeHinweise.Name = "txtWichtigeHinweise"
        Me.txtWichtigeHinweise.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtWichtigeHinweise.Properties.Appearance.Options.UseFont = True
        Me.txtWichtigeHinweise.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtWichtigeHinweise.Size = New System.Drawing.Size(520, 50)
        Me.txtWichtigeHinweise.TabIndex = 22
        '
        'lblWichtigeHinweise
        '
        Me.lblWichtigeHinweise.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblWichtigeHinweise.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblWichtigeHinweise.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblWichtigeHinweise.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblWichtigeHinweise.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWichtigeHinweise.Location = New System.Drawing.Point(12, 66)
        Me.lblWichtigeHinweise.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblWichtigeHinweise.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblWichtigeHinweise.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblWichtigeHinweise.Name = "lblWichtigeHinweise"
        Me.lblWichtigeHinweise.Size = New System.Drawing.Size(235, 14)
        Me.lblWichtigeHinweise.TabIndex = 21
        Me.lblWichtigeHinweise.Text = "Besondere Hinweise/Vereinbarungen"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(233, 68)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox6.TabIndex = 33
        Me.PictureBox6.TabStop = False
        '
        'panelVersicherungsumfangBetrieb
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpLageplan)
        Me.Controls.Add(Me.grp00LaufzeitZahlweise)
        Me.Controls.Add(Me.grpRisikoanschrift)
        Me.Controls.Add(Me.grpFilialen)
        Me.Controls.Add(Me.grpAllgemeineFragenED)
        Me.Controls.Add(Me.grpAllgemeineFragenElementar)
        Me.Controls.Add(Me.grpVSUAngaben)
        Me.Controls.Add(Me.grpStichtagsversicherung)
        Me.Controls.Add(Me.grpWertzuschlag)
        Me.Controls.Add(Me.grpBetriebAllgemein)
        Me.Controls.Add(Me.grpBetriebAngaben)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelVersicherungsumfangBetrieb"
        Me.Size = New System.Drawing.Size(944, 2439)
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpLageplan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLageplan.ResumeLayout(False)
        Me.grpLageplan.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp00LaufzeitZahlweise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp00LaufzeitZahlweise.ResumeLayout(False)
        Me.grp00LaufzeitZahlweise.PerformLayout()
        CType(Me.optExistenzgründer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVertrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optVertrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optZahlweise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsende.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsende.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optVertragsdauer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsbeginn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsbeginn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpRisikoanschrift, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRisikoanschrift.ResumeLayout(False)
        Me.grpRisikoanschrift.PerformLayout()
        CType(Me.txtPLZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStrasse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFilialen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFilialen.ResumeLayout(False)
        Me.grpFilialen.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpAllgemeineFragenED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAllgemeineFragenED.ResumeLayout(False)
        Me.grpAllgemeineFragenED.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBauweise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optMindestsicherungen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpAllgemeineFragenElementar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAllgemeineFragenElementar.ResumeLayout(False)
        Me.grpAllgemeineFragenElementar.PerformLayout()
        CType(Me.optFB_Elementar1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Elementar2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpVSUAngaben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpVSUAngaben.ResumeLayout(False)
        Me.grpVSUAngaben.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSonstVSU2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSonstVSU1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonstVSU1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonstVSU2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSonstVSU2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSonstVSU1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_OPT2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_OPT1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVorräte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpStichtagsversicherung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStichtagsversicherung.ResumeLayout(False)
        Me.grpStichtagsversicherung.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optStichtag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStichtagTage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpWertzuschlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpWertzuschlag.ResumeLayout(False)
        Me.grpWertzuschlag.PerformLayout()
        CType(Me.cmbBasisjahr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBetriebAllgemein, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBetriebAllgemein.ResumeLayout(False)
        Me.grpBetriebAllgemein.PerformLayout()
        CType(Me.cmbFB_Lage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBesitzGebaeude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBesitzBetrieb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGebaeudeart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBetriebAngaben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBetriebAngaben.ResumeLayout(False)
        Me.grpBetriebAngaben.PerformLayout()
        CType(Me.txtKompetenztraegerAnnahme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKompetenztraegerBeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBetriebsartenbeschreibung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWichtigeHinweise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub 

End Class

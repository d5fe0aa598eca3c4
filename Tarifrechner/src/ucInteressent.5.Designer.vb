Partial Class ucInteressent
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die Prozedur ist für den Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInteressent))
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbStaatsangehoerigkeit.Properties.AutoHeight = False
        Me.cmbStaatsangehoerigkeit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbStaatsangehoerigkeit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStaatsangehoerigkeit.Properties.Items.AddRange(New Object() {"Deutschland", "Ausland"})
        Me.cmbStaatsangehoerigkeit.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbStaatsangehoerigkeit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbStaatsangehoerigkeit.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbStaatsangehoerigkeit.ShowErrorMsg = True
        Me.cmbStaatsangehoerigkeit.Size = New System.Drawing.Size(245, 25)
        Me.cmbStaatsangehoerigkeit.TabIndex = 24
        '
        'dtmGeburtsdatum
        '
        Me.dtmGeburtsdatum.EditValue = Nothing
        Me.dtmGeburtsdatum.Location = New System.Drawing.Point(226, 193)
        Me.dtmGeburtsdatum.Name = "dtmGeburtsdatum"
        Me.dtmGeburtsdatum.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmGeburtsdatum.Properties.Appearance.Options.UseFont = True
        Me.dtmGeburtsdatum.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmGeburtsdatum.Properties.AppearanceDisabled.Options.UseFont = True
        Me.dtmGeburtsdatum.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmGeburtsdatum.Properties.AppearanceDropDown.Options.UseFont = True
        Me.dtmGeburtsdatum.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmGeburtsdatum.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.dtmGeburtsdatum.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmGeburtsdatum.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.dtmGeburtsdatum.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmGeburtsdatum.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.dtmGeburtsdatum.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmGeburtsdatum.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtmGeburtsdatum.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmGeburtsdatum.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.dtmGeburtsdatum.Properties.AppearanceWeekNumber.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmGeburtsdatum.Properties.AppearanceWeekNumber.Options.UseFont = True
        Me.dtmGeburtsdatum.Properties.AutoHeight = False
        Me.dtmGeburtsdatum.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.dtmGeburtsdatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtmGeburtsdatum.Properties.LookAndFeel.SkinName = "Rentador"
        Me.dtmGeburtsdatum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dtmGeburtsdatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtmGeburtsdatum.Size = New System.Drawing.Size(100, 25)
        Me.dtmGeburtsdatum.TabIndex = 19
        '
        'suffixGeburtsdatum
        '
        Me.suffixGeburtsdatum.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixGeburtsdatum.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixGeburtsdatum.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixGeburtsdatum.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixGeburtsdatum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.suffixGeburtsdatum.Location = New System.Drawing.Point(333, 197)
        Me.suffixGeburtsdatum.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixGeburtsdatum.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixGeburtsdatum.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.suffixGeburtsdatum.Name = "suffixGeburtsdatum"
        Me.suffixGeburtsdatum.Size = New System.Drawing.Size(72, 16)
        Me.suffixGeburtsdatum.TabIndex = 20
        Me.suffixGeburtsdatum.Text = "(TT.MM.JJJJ)"
        '
        'txtNamenszusatz
        '
        Me.txtNamenszusatz.EditValue = ""
        Me.txtNamenszusatz.Fehlermeldung = Nothing
        Me.txtNamenszusatz.HideValueByDisabling = True
        Me.txtNamenszusatz.IsError = False
        Me.txtNamenszusatz.IsPflichtfeld = False
        Me.txtNamenszusatz.IsReadOnly = False
        Me.txtNamenszusatz.KillValueByDisabling = False
        Me.txtNamenszusatz.Location = New System.Drawing.Point(226, 161)
        Me.txtNamenszusatz.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtNamenszusatz.Name = "txtNamenszusatz"
        Me.txtNamenszusatz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtNamenszusatz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtNamenszusatz.Properties.Appearance.Options.UseFont = True
        Me.txtNamenszusatz.Properties.Appearance.Options.UseForeColor = True
        Me.txtNamenszusatz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtNamenszusatz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtNamenszusatz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtNamenszusatz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtNamenszusatz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtNamenszusatz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtNamenszusatz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtNamenszusatz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNamenszusatz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtNamenszusatz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtNamenszusatz.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNamenszusatz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtNamenszusatz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtNamenszusatz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtNamenszusatz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtNamenszusatz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtNamenszusatz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNamenszusatz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtNamenszusatz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNamenszusatz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNamenszusatz.Properties.AutoHeight = False
        Me.txtNamenszusatz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtNamenszusatz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtNamenszusatz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNamenszusatz.Properties.MaxLength = 80
        Me.txtNamenszusatz.Size = New System.Drawing.Size(245, 25)
        Me.txtNamenszusatz.TabIndex = 15
        '
        'txtName
        '
        Me.txtName.Fehlermeldung = Nothing
        Me.txtName.HideValueByDisabling = True
        Me.txtName.IsError = False
        Me.txtName.IsPflichtfeld = False
        Me.txtName.IsReadOnly = False
        Me.txtName.KillValueByDisabling = False
        Me.txtName.Location = New System.Drawing.Point(226, 129)
        Me.txtName.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtName.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtName.Properties.Appearance.Options.UseFont = True
        Me.txtName.Properties.Appearance.Options.UseForeColor = True
        Me.txtName.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtName.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtName.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtName.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtName.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtName.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtName.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtName.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtName.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtName.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtName.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtName.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtName.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtName.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtName.Properties.AutoHeight = False
        Me.txtName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtName.Properties.MaxLength = 80
        Me.txtName.Size = New System.Drawing.Size(245, 25)
        Me.txtName.TabIndex = 11
        '
        'txtVorname
        '
        Me.txtVorname.Fehlermeldung = Nothing
        Me.txtVorname.HideValueByDisabling = True
        Me.txtVorname.IsError = False
        Me.txtVorname.IsPflichtfeld = False
        Me.txtVorname.IsReadOnly = False
        Me.txtVorname.KillValueByDisabling = False
        Me.txtVorname.Location = New System.Drawing.Point(226, 97)
        Me.txtVorname.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVorname.Name = "txtVorname"
        Me.txtVorname.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVorname.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVorname.Properties.Appearance.Options.UseFont = True
        Me.txtVorname.Properties.Appearance.Options.UseForeColor = True
        Me.txtVorname.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtVorname.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVorname.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVorname.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVorname.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVorname.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVorname.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVorname.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVorname.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVorname.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVorname.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVorname.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVorname.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVorname.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVorname.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVorname.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVorname.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVorname.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVorname.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVorname.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVorname.Properties.AutoHeight = False
        Me.txtVorname.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVorname.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVorname.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVorname.Properties.MaxLength = 80
        Me.txtVorname.Size = New System.Drawing.Size(245, 25)
        Me.txtVorname.TabIndex = 7
        '
        'info01Versicherungsumfang
        '
        Me.info01Versicherungsumfang.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info01Versicherungsumfang.Image = CType(resources.GetObject("info01Versicherungsumfang.Image"), System.Drawing.Image)
        Me.info01Versicherungsumfang.Location = New System.Drawing.Point(923, 18)
        Me.info01Versicherungsumfang.Margin = New System.Windows.Forms.Padding(0)
        Me.info01Versicherungsumfang.Name = "info01Versicherungsumfang"
        Me.info01Versicherungsumfang.Size = New System.Drawing.Size(14, 14)
        Me.info01Versicherungsumfang.TabIndex = 19
        Me.info01Versicherungsumfang.TabStop = False
        Me.info01Versicherungsumfang.Visible = False
        '
        'txtTitel
        '
        Me.txtTitel.Fehlermeldung = Nothing
        Me.txtTitel.HideValueByDisabling = True
        Me.txtTitel.IsError = False
        Me.txtTitel.IsPflichtfeld = False
        Me.txtTitel.IsReadOnly = False
        Me.txtTitel.KillValueByDisabling = False
        Me.txtTitel.Location = New System.Drawing.Point(226, 65)
        Me.txtTitel.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtTitel.Name = "txtTitel"
        Me.txtTitel.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTitel.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTitel.Properties.Appearance.Options.UseFont = True
        Me.txtTitel.Properties.Appearance.Options.UseForeColor = True
        Me.txtTitel.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtTitel.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTitel.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtTitel.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTitel.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTitel.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtTitel.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTitel.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTitel.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTitel.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtTitel.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtTitel.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtTitel.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtTitel.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTitel.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtTitel.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTitel.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTitel.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtTitel.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTitel.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTitel.Properties.AutoHeight = False
        Me.txtTitel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtTitel.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtTitel.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTitel.Properties.MaxLength = 80
        Me.txtTitel.Size = New System.Drawing.Size(245, 25)
        Me.txtTitel.TabIndex = 3
        '
        'cmbAnrede
        '
        Me.cmbAnrede.EditValue = "Bitte wählen Sie..."
        Me.cmbAnrede.Fehlermeldung = Nothing
        Me.cmbAnrede.IsError = False
        Me.cmbAnrede.IsPflichtfeld = False
        Me.cmbAnrede.IsReadOnly = False
        Me.cmbAnrede.Location = New System.Drawing.Point(226, 33)
        Me.cmbAnrede.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbAnrede.Name = "cmbAnrede"
        Me.cmbAnrede.OnlyListentries = True
        Me.cmbAnrede.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbAnrede.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbAnrede.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbAnrede.Properties.Appearance.Options.UseBackColor = True
        Me.cmbAnrede.Properties.Appearance.Options.UseFont = True
        Me.cmbAnrede.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAnrede.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbAnrede.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbAnrede.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbAnrede.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbAnrede.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbAnrede.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbAnrede.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbAnrede.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbAnrede.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbAnrede.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbAnrede.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbAnrede.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbAnrede.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbAnrede.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbAnrede.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbAnrede.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbAnrede.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbAnrede.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbAnrede.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbAnrede.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbAnrede.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbAnrede.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbAnrede.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbAnrede.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbAnrede.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbAnrede.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbAnrede.Properties.AutoHeight = False
        Me.cmbAnrede.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbAnrede.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAnrede.Properties.Items.AddRange(New Object() {"Herr", "Frau", "Firma", "ohne Anrede"})
        Me.cmbAnrede.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbAnrede.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbAnrede.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbAnrede.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbAnrede.ShowErrorMsg = True
        Me.cmbAnrede.Size = New System.Drawing.Size(245, 25)
        Me.cmbAnrede.TabIndex = 1
        '
        'lblStaatsangehoerigkeit
        '
        Me.lblStaatsangehoerigkeit.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblStaatsangehoerigkeit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblStaatsangehoerigkeit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblStaatsangehoerigkeit.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblStaatsangehoerigkeit.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblStaatsangehoerigkeit.Location = New System.Drawing.Point(17, 229)
        Me.lblStaatsangehoerigkeit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblStaatsangehoerigkeit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblStaatsangehoerigkeit.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblStaatsangehoerigkeit.Name = "lblStaatsangehoerigkeit"
        Me.lblStaatsangehoerigkeit.Size = New System.Drawing.Size(195, 16)
        Me.lblStaatsangehoerigkeit.TabIndex = 23
        Me.lblStaatsangehoerigkeit.Text = "Staatsangehörigkeit"
        '
        'lblAnrede
        '
        Me.lblAnrede.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblAnrede.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAnrede.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAnrede.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblAnrede.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblAnrede.Location = New System.Drawing.Point(17, 37)
        Me.lblAnrede.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAnrede.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAnrede.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblAnrede.Name = "lblAnrede"
        Me.lblAnrede.Size = New System.Drawing.Size(195, 16)
        Me.lblAnrede.TabIndex = 0
        Me.lblAnrede.Text = "Anrede"
        '
        'lblGeburtsdatum
        '
        Me.lblGeburtsdatum.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblGeburtsdatum.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGeburtsdatum.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGeburtsdatum.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGeburtsdatum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGeburtsdatum.Location = New System.Drawing.Point(17, 197)
        Me.lblGeburtsdatum.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGeburtsdatum.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGeburtsdatum.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblGeburtsdatum.Name = "lblGeburtsdatum"
        Me.lblGeburtsdatum.Size = New System.Drawing.Size(195, 16)
        Me.lblGeburtsdatum.TabIndex = 18
        Me.lblGeburtsdatum.Text = "Geburtsdatum"
        '
        'lblTitel
        '
        Me.lblTitel.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblTitel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTitel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTitel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTitel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTitel.Location = New System.Drawing.Point(17, 69)
        Me.lblTitel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblTitel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTitel.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(195, 16)
        Me.lblTitel.TabIndex = 2
        Me.lblTitel.Text = "Titel"
        '
        'lblVorname
        '
        Me.lblVorname.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVorname.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVorname.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVorname.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVorname.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVorname.Location = New System.Drawing.Point(17, 101)
        Me.lblVorname.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVorname.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVorname.Margin = New System.Windows.Forms.Padding(10, 18, 10, 8)
        Me.lblVorname.Name = "lblVorname"
        Me.lblVorname.Size = New System.Drawing.Size(195, 16)
        Me.lblVorname.TabIndex = 6
        Me.lblVorname.Text = "Vorname"
        '
        'lblNamenszusatz
        '
        Me.lblNamenszusatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblNamenszusatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblNamenszusatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblNamenszusatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNamenszusatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblNamenszusatz.Location = New System.Drawing.Point(17, 165)
        Me.lblNamenszusatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblNamenszusatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblNamenszusatz.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblNamenszusatz.Name = "lblNamenszusatz"
        Me.lblNamenszusatz.Size = New System.Drawing.Size(195, 16)
        Me.lblNamenszusatz.TabIndex = 14
        Me.lblNamenszusatz.Text = "Namenszusatz"
        '
        'lblName
        '
        Me.lblName.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblName.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblName.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblName.Location = New System.Drawing.Point(17, 133)
        Me.lblName.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblName.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblName.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(195, 16)
        Me.lblName.TabIndex = 10
        Me.lblName.Text = "Name"
        '
        'ucInteressent
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp04Inkasso)
        Me.Controls.Add(Me.grp03Kommunikation)
        Me.Controls.Add(Me.grp02Hauptanschrift)
        Me.Controls.Add(Me.grp01Interessent)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Name = "ucInteressent"
        Me.Size = New System.Drawing.Size(944, 1043)
        CType(Me.grp04Inkasso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04Inkasso.ResumeLayout(False)
        Me.grp04Inkasso.PerformLayout()
        CType(Me.cmbBeitragszahler.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBIC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFaelligkeit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIBAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optEinzugsermaechtigung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03Kommunikation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03Kommunikation.ResumeLayout(False)
        Me.grp03Kommunikation.PerformLayout()
        CType(Me.txtMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMobil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02Hauptanschrift, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02Hauptanschrift.ResumeLayout(False)
        Me.grp02Hauptanschrift.PerformLayout()
        CType(Me.txtLand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPLZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdresszusatz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStrasse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01Interessent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01Interessent.ResumeLayout(False)
        Me.grp01Interessent.PerformLayout()
        CType(Me.txtGeschäftsführer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGeburtsland.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBranche.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirma1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRechtsform.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHandelsregistereintrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirma2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGeburtsort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGeburtsname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSteuerID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFamilienstand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStaatsangehoerigkeit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmGeburtsdatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmGeburtsdatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNamenszusatz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVorname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info01Versicherungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAnrede.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

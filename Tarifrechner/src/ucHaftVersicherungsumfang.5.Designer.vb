Partial Class ucHaftVersicherungsumfang
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucHaftVersicherungsumfang))
        '
        'grp04Selbstbehalte
        '
        Me.grp04Selbstbehalte.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grp04Selbstbehalte.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp04Selbstbehalte.AppearanceCaption.Options.UseFont = True
        Me.grp04Selbstbehalte.AppearanceCaption.Options.UseForeColor = True
        Me.grp04Selbstbehalte.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04Selbstbehalte.Controls.Add(Me.lblSachschadenRabattsatz)
        Me.grp04Selbstbehalte.Controls.Add(Me.sufSachschadenRabattsatz)
        Me.grp04Selbstbehalte.Controls.Add(Me.lblSachschadenSB)
        Me.grp04Selbstbehalte.Controls.Add(Me.cmbSachschadenSB)
        Me.grp04Selbstbehalte.Controls.Add(Me.perSachschadenRabattsatz)
        Me.grp04Selbstbehalte.FireScrollEventOnMouseWheel = True
        Me.grp04Selbstbehalte.Label = "Selbstbehalte"
        Me.grp04Selbstbehalte.Location = New System.Drawing.Point(0, 697)
        Me.grp04Selbstbehalte.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04Selbstbehalte.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04Selbstbehalte.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04Selbstbehalte.Name = "grp04Selbstbehalte"
        Me.grp04Selbstbehalte.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04Selbstbehalte.Size = New System.Drawing.Size(944, 80)
        Me.grp04Selbstbehalte.TabIndex = 3
        Me.grp04Selbstbehalte.UseDisabledStatePainter = False
        '
        'lblSachschadenRabattsatz
        '
        Me.lblSachschadenRabattsatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblSachschadenRabattsatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSachschadenRabattsatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSachschadenRabattsatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSachschadenRabattsatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSachschadenRabattsatz.Location = New System.Drawing.Point(508, 20)
        Me.lblSachschadenRabattsatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSachschadenRabattsatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSachschadenRabattsatz.Margin = New System.Windows.Forms.Padding(10, 8, 10, 0)
        Me.lblSachschadenRabattsatz.Name = "lblSachschadenRabattsatz"
        Me.lblSachschadenRabattsatz.Size = New System.Drawing.Size(102, 16)
        Me.lblSachschadenRabattsatz.TabIndex = 2
        Me.lblSachschadenRabattsatz.Text = "Nachlass"
        '
        'sufSachschadenRabattsatz
        '
        Me.sufSachschadenRabattsatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufSachschadenRabattsatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufSachschadenRabattsatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufSachschadenRabattsatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufSachschadenRabattsatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufSachschadenRabattsatz.Location = New System.Drawing.Point(592, 44)
        Me.sufSachschadenRabattsatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufSachschadenRabattsatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufSachschadenRabattsatz.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufSachschadenRabattsatz.Name = "sufSachschadenRabattsatz"
        Me.sufSachschadenRabattsatz.Size = New System.Drawing.Size(13, 14)
        Me.sufSachschadenRabattsatz.TabIndex = 4
        Me.sufSachschadenRabattsatz.Text = "%"
        '
        'lblSachschadenSB
        '
        Me.lblSachschadenSB.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblSachschadenSB.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSachschadenSB.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSachschadenSB.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSachschadenSB.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSachschadenSB.Location = New System.Drawing.Point(17, 44)
        Me.lblSachschadenSB.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSachschadenSB.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSachschadenSB.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblSachschadenSB.Name = "lblSachschadenSB"
        Me.lblSachschadenSB.Size = New System.Drawing.Size(300, 32)
        Me.lblSachschadenSB.TabIndex = 0
        Me.lblSachschadenSB.Text = "Genereller Selbstbehalt " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "an jedem Sachschaden" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmbSachschadenSB
        '
        Me.cmbSachschadenSB.Fehlermeldung = Nothing
        Me.cmbSachschadenSB.IsError = False
        Me.cmbSachschadenSB.IsPflichtfeld = False
        Me.cmbSachschadenSB.IsReadOnly = False
        Me.cmbSachschadenSB.Location = New System.Drawing.Point(337, 40)
        Me.cmbSachschadenSB.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbSachschadenSB.Name = "cmbSachschadenSB"
        Me.cmbSachschadenSB.OnlyListentries = True
        Me.cmbSachschadenSB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbSachschadenSB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbSachschadenSB.Properties.Appearance.Options.UseFont = True
        Me.cmbSachschadenSB.Properties.Appearance.Options.UseForeColor = True
        Me.cmbSachschadenSB.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbSachschadenSB.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSachschadenSB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbSachschadenSB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbSachschadenSB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbSachschadenSB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbSachschadenSB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbSachschadenSB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbSachschadenSB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbSachschadenSB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSachschadenSB.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbSachschadenSB.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbSachschadenSB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbSachschadenSB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbSachschadenSB.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbSachschadenSB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbSachschadenSB.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbSachschadenSB.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSachschadenSB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbSachschadenSB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbSachschadenSB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbSachschadenSB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbSachschadenSB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbSachschadenSB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbSachschadenSB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbSachschadenSB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSachschadenSB.Properties.AutoHeight = False
        Me.cmbSachschadenSB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbSachschadenSB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSachschadenSB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbSachschadenSB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbSachschadenSB.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSachschadenSB.Properties.ValidateOnEnterKey = True
        Me.cmbSachschadenSB.ShowErrorMsg = True
        Me.cmbSachschadenSB.Size = New System.Drawing.Size(120, 25)
        Me.cmbSachschadenSB.TabIndex = 1
        '
        'perSachschadenRabattsatz
        '
        Me.perSachschadenRabattsatz.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSachschadenRabattsatz.EditValue = ""
        Me.perSachschadenRabattsatz.Fehlermeldung = Nothing
        Me.perSachschadenRabattsatz.HideValueByDisabling = False
        Me.perSachschadenRabattsatz.IsError = False
        Me.perSachschadenRabattsatz.IsPflichtfeld = False
        Me.perSachschadenRabattsatz.IsReadOnly = True
        Me.perSachschadenRabattsatz.KillValueByDisabling = True
        Me.perSachschadenRabattsatz.Location = New System.Drawing.Point(508, 40)
        Me.perSachschadenRabattsatz.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perSachschadenRabattsatz.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perSachschadenRabattsatz.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSachschadenRabattsatz.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSachschadenRabattsatz.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perSachschadenRabattsatz.Name = "perSachschadenRabattsatz"
        Me.perSachschadenRabattsatz.NullByDisabled = True
        Me.perSachschadenRabattsatz.NumericFormat = "n2"
        Me.perSachschadenRabattsatz.Precision = 2
        Me.perSachschadenRabattsatz.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSachschadenRabattsatz.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSachschadenRabattsatz.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSachschadenRabattsatz.Properties.Appearance.Options.UseFont = True
        Me.perSachschadenRabattsatz.Properties.Appearance.Options.UseForeColor = True
        Me.perSachschadenRabattsatz.Properties.Appearance.Options.UseTextOptions = True
        Me.perSachschadenRabattsatz.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSachschadenRabattsatz.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSachschadenRabattsatz.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSachschadenRabattsatz.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSachschadenRabattsatz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSachschadenRabattsatz.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSachschadenRabattsatz.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSachschadenRabattsatz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSachschadenRabattsatz.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSachschadenRabattsatz.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSachschadenRabattsatz.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSachschadenRabattsatz.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSachschadenRabattsatz.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSachschadenRabattsatz.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSachschadenRabattsatz.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perSachschadenRabattsatz.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSachschadenRabattsatz.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSachschadenRabattsatz.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSachschadenRabattsatz.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSachschadenRabattsatz.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSachschadenRabattsatz.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSachschadenRabattsatz.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSachschadenRabattsatz.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSachschadenRabattsatz.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSachschadenRabattsatz.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSachschadenRabattsatz.Properties.AutoHeight = False
        Me.perSachschadenRabattsatz.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perSachschadenRabattsatz.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSachschadenRabattsatz.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSachschadenRabattsatz.Properties.ReadOnly = True
        Me.perSachschadenRabattsatz.Round1000 = False
        Me.perSachschadenRabattsatz.ShowErrorMsg = True
        Me.perSachschadenRabattsatz.ShowZeroValue = False
        Me.perSachschadenRabattsatz.Size = New System.Drawing.Size(80, 25)
        Me.perSachschadenRabattsatz.TabIndex = 3
        Me.perSachschadenRabattsatz.TabStop = False
        '
        'grp01Versicherungsumfang
        '
        Me.grp01Versicherungsumfang.AktivesPanel = True
        Me.grp01Versicherungsumfang.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp01Versicherungsumfang.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp01Versicherungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grp01Versicherungsumfang.Appearance.Options.UseBackColor = True
        Me.grp01Versicherungsumfang.Appearance.Options.UseBorderColor = True
        Me.grp01Versicherungsumfang.Appearance.Options.UseFont = True
        Me.grp01Versicherungsumfang.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grp01Versicherungsumfang.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp01Versicherungsumfang.AppearanceCaption.Options.UseFont = True
        Me.grp01Versicherungsumfang.AppearanceCaption.Options.UseForeColor = True
        Me.grp01Versicherungsumfang.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01Versicherungsumfang.Controls.Add(Me.info01Versicherungsumfang)
        Me.grp01Versicherungsumfang.Controls.Add(Me.cmbVersicherungssumme)
        Me.grp01Versicherungsumfang.Controls.Add(Me.sufVertragsmaximierung)
        Me.grp01Versicherungsumfang.Controls.Add(Me.cmbPauschal)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblVersicherungssumme)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblVSUSachschäden)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblPauschal)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curVSUPersonenschäden)
        Me.grp01Versicherungsumfang.Controls.Add(Me.intVertragsmaximierung)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblVertragsmaximierung)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblVSUPersonenschäden)
        Me.grp01Versicherungsumfang.Controls.Add(Me.sufVSUPersonenschäden)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curPersonenmaximierung)
        Me.grp01Versicherungsumfang.Controls.Add(Me.sufVSUVermögensschäden)
        Me.grp01Versicherungsumfang.Controls.Add(Me.sufPersonenmaximierung)
        Me.grp01Versicherungsumfang.Controls.Add(Me.sufVSUSachschäden)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblPersonenmaximierung)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curVSUVermögensschäden)
        Me.grp01Versicherungsumfang.Controls.Add(Me.lblVSUVermögensschäden)
        Me.grp01Versicherungsumfang.Controls.Add(Me.curVSUSachschäden)
        Me.grp01Versicherungsumfang.FireScrollEventOnMouseWheel = True
        Me.grp01Versicherungsumfang.Label = "Versicherungsumfang"
        Me.grp01Versicherungsumfang.Location = New System.Drawing.Point(0, 0)
        Me.grp01Versicherungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01Versicherungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01Versicherungsumfang.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01Versicherungsumfang.Name = "grp01Versicherungsumfang"
        Me.grp01Versicherungsumfang.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01Versicherungsumfang.Size = New System.Drawing.Size(944, 260)
        Me.grp01Versicherungsumfang.TabIndex = 0
        Me.grp01Versicherungsumfang.UseDisabledStatePainter = False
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
        'cmbVersicherungssumme
        '
        Me.cmbVersicherungssumme.EditValue = "Bitte wählen Sie..."
        Me.cmbVersicherungssumme.Fehlermeldung = Nothing
        Me.cmbVersicherungssumme.IsError = False
        Me.cmbVersicherungssumme.IsPflichtfeld = False
        Me.cmbVersicherungssumme.IsReadOnly = False
        Me.cmbVersicherungssumme.Location = New System.Drawing.Point(337, 31)
        Me.cmbVersicherungssumme.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbVersicherungssumme.Name = "cmbVersicherungssumme"
        Me.cmbVersicherungssumme.OnlyListentries = True
        Me.cmbVersicherungssumme.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbVersicherungssumme.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVersicherungssumme.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbVersicherungssumme.Properties.Appearance.Options.UseBackColor = True
        Me.cmbVersicherungssumme.Properties.Appearance.Options.UseFont = True
        Me.cmbVersicherungssumme.Properties.Appearance.Options.UseForeColor = True
        Me.cmbVersicherungssumme.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbVersicherungssumme.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVersicherungssumme.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbVersicherungssumme.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVersicherungssumme.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbVersicherungssumme.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbVersicherungssumme.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbVersicherungssumme.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbVersicherungssumme.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbVersicherungssumme.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVersicherungssumme.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVersicherungssumme.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbVersicherungssumme.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVersicherungssumme.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbVersicherungssumme.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbVersicherungssumme.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbVersicherungssumme.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbVersicherungssumme.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVersicherungssumme.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbVersicherungssumme.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVersicherungssumme.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbVersicherungssumme.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbVersicherungssumme.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbVersicherungssumme.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbVersicherungssumme.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbVersicherungssumme.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVersicherungssumme.Properties.AutoHeight = False
        Me.cmbVersicherungssumme.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbVersicherungssumme.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbVersicherungssumme.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbVersicherungssumme.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbVersicherungssumme.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbVersicherungssumme.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbVersicherungssumme.ShowErrorMsg = True
        Me.cmbVersicherungssumme.Size = New System.Drawing.Size(555, 25)
        Me.cmbVersicherungssumme.TabIndex = 1
        '
        'sufVertragsmaximierung
        '
        Me.sufVertragsmaximierung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVertragsmaximierung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVertragsmaximierung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVertragsmaximierung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufVertragsmaximierung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufVertragsmaximierung.Location = New System.Drawing.Point(391, 227)
        Me.sufVertragsmaximierung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVertragsmaximierung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVertragsmaximierung.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufVertragsmaximierung.Name = "sufVertragsmaximierung"
        Me.sufVertragsmaximierung.Size = New System.Drawing.Size(31, 14)
        Me.sufVertragsmaximierung.TabIndex = 18
        Me.sufVertragsmaximierung.Text = "-fach"
        '
        'cmbPauschal
        '
        Me.cmbPauschal.Fehlermeldung = Nothing
        Me.cmbPauschal.IsError = False
        Me.cmbPauschal.IsPflichtfeld = False
        Me.cmbPauschal.IsReadOnly = False
        Me.cmbPauschal.Location = New System.Drawing.Point(337, 63)
        Me.cmbPauschal.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbPauschal.Name = "cmbPauschal"
        Me.cmbPauschal.OnlyListentries = True
        Me.cmbPauschal.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbPauschal.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbPauschal.Properties.Appearance.Options.UseFont = True
        Me.cmbPauschal.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPauschal.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbPauschal.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbPauschal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbPauschal.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbPauschal.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPauschal.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbPauschal.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbPauschal.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPauschal.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbPauschal.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbPauschal.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbPauschal.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbPauschal.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbPauschal.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbPauschal.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbPauschal.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbPauschal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbPauschal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbPauschal.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbPauschal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbPauschal.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbPauschal.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbPauschal.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbPauschal.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbPauschal.Properties.AutoHeight = False
        Me.cmbPauschal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbPauschal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPauschal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbPauschal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbPauschal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPauschal.ShowErrorMsg = True
        Me.cmbPauschal.Size = New System.Drawing.Size(120, 25)
        Me.cmbPauschal.TabIndex = 3
        '
        'lblVersicherungssumme
        '
        Me.lblVersicherungssumme.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVersicherungssumme.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVersicherungssumme.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVersicherungssumme.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVersicherungssumme.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVersicherungssumme.Location = New System.Drawing.Point(17, 37)
        Me.lblVersicherungssumme.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVersicherungssumme.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVersicherungssumme.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVersicherungssumme.Name = "lblVersicherungssumme"
        Me.lblVersicherungssumme.Size = New System.Drawing.Size(245, 16)
        Me.lblVersicherungssumme.TabIndex = 0
        Me.lblVersicherungssumme.Text = "Grundversicherungssumme"
        '
        'lblVSUSachschäden
        '
        Me.lblVSUSachschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVSUSachschäden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVSUSachschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVSUSachschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVSUSachschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVSUSachschäden.Location = New System.Drawing.Point(17, 165)
        Me.lblVSUSachschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVSUSachschäden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVSUSachschäden.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVSUSachschäden.Name = "lblVSUSachschäden"
        Me.lblVSUSachschäden.Size = New System.Drawing.Size(245, 16)
        Me.lblVSUSachschäden.TabIndex = 10
        Me.lblVSUSachschäden.Text = "Sachschäden"
        '
        'lblPauschal
        '
        Me.lblPauschal.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblPauschal.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPauschal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPauschal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblPauschal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPauschal.Location = New System.Drawing.Point(17, 69)
        Me.lblPauschal.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblPauschal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPauschal.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblPauschal.Name = "lblPauschal"
        Me.lblPauschal.Size = New System.Drawing.Size(245, 16)
        Me.lblPauschal.TabIndex = 2
        Me.lblPauschal.Text = "Pauschal für"
        '
        'curVSUPersonenschäden
        '
        Me.curVSUPersonenschäden.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUPersonenschäden.EditValue = ""
        Me.curVSUPersonenschäden.Fehlermeldung = Nothing
        Me.curVSUPersonenschäden.HideValueByDisabling = False
        Me.curVSUPersonenschäden.IsError = False
        Me.curVSUPersonenschäden.IsPflichtfeld = False
        Me.curVSUPersonenschäden.IsReadOnly = False
        Me.curVSUPersonenschäden.KillValueByDisabling = True
        Me.curVSUPersonenschäden.Location = New System.Drawing.Point(337, 95)
        Me.curVSUPersonenschäden.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curVSUPersonenschäden.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curVSUPersonenschäden.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUPersonenschäden.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curVSUPersonenschäden.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curVSUPersonenschäden.Name = "curVSUPersonenschäden"
        Me.curVSUPersonenschäden.NullByDisabled = True
        Me.curVSUPersonenschäden.NumericFormat = "n0"
        Me.curVSUPersonenschäden.Precision = 0
        Me.curVSUPersonenschäden.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curVSUPersonenschäden.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUPersonenschäden.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curVSUPersonenschäden.Properties.Appearance.Options.UseFont = True
        Me.curVSUPersonenschäden.Properties.Appearance.Options.UseForeColor = True
        Me.curVSUPersonenschäden.Properties.Appearance.Options.UseTextOptions = True
        Me.curVSUPersonenschäden.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSUPersonenschäden.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUPersonenschäden.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSUPersonenschäden.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUPersonenschäden.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curVSUPersonenschäden.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curVSUPersonenschäden.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curVSUPersonenschäden.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curVSUPersonenschäden.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curVSUPersonenschäden.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUPersonenschäden.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUPersonenschäden.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curVSUPersonenschäden.Properties.AppearanceFocused.Options.UseFont = True
        Me.curVSUPersonenschäden.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curVSUPersonenschäden.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curVSUPersonenschäden.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUPersonenschäden.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curVSUPersonenschäden.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSUPersonenschäden.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curVSUPersonenschäden.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curVSUPersonenschäden.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curVSUPersonenschäden.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curVSUPersonenschäden.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curVSUPersonenschäden.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curVSUPersonenschäden.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curVSUPersonenschäden.Properties.AutoHeight = False
        Me.curVSUPersonenschäden.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curVSUPersonenschäden.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curVSUPersonenschäden.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curVSUPersonenschäden.Properties.MaxLength = 12
        Me.curVSUPersonenschäden.Round1000 = False
        Me.curVSUPersonenschäden.ShowErrorMsg = True
        Me.curVSUPersonenschäden.ShowZeroValue = False
        Me.curVSUPersonenschäden.Size = New System.Drawing.Size(120, 25)
        Me.curVSUPersonenschäden.TabIndex = 5
        '
        'intVertragsmaximierung
        '
        Me.intVertragsmaximierung.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intVertragsmaximierung.EditValue = ""
        Me.intVertragsmaximierung.Fehlermeldung = Nothing
        Me.intVertragsmaximierung.HideValueByDisabling = False
        Me.intVertragsmaximierung.IsError = False
        Me.intVertragsmaximierung.IsPflichtfeld = False
        Me.intVertragsmaximierung.IsReadOnly = False
        Me.intVertragsmaximierung.KillValueByDisabling = True
        Me.intVertragsmaximierung.Location = New System.Drawing.Point(337, 223)
        Me.intVertragsmaximierung.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intVertragsmaximierung.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.intVertragsmaximierung.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intVertragsmaximierung.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"

    End Sub

End Class

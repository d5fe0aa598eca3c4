Partial Class ucPanelUmwelthaftpflicht
  Inherits System.Windows.Forms.UserControl

  'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
  'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
  'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart4()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPanelUmwelthaftpflicht))
    Me.curUHVWasserBeitrag01.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.curUHVWasserBeitrag01.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.curUHVWasserBeitrag01.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.curUHVWasserBeitrag01.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curUHVWasserBeitrag01.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curUHVWasserBeitrag01.Properties.AutoHeight = False
    Me.curUHVWasserBeitrag01.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.curUHVWasserBeitrag01.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.curUHVWasserBeitrag01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.curUHVWasserBeitrag01.Properties.ReadOnly = True
    Me.curUHVWasserBeitrag01.Round1000 = False
    Me.curUHVWasserBeitrag01.ShowErrorMsg = True
    Me.curUHVWasserBeitrag01.ShowZeroValue = False
    Me.curUHVWasserBeitrag01.Size = New System.Drawing.Size(80, 25)
    Me.curUHVWasserBeitrag01.TabIndex = 21
    Me.curUHVWasserBeitrag01.TabStop = False
    '
    'grpUSV01Versicherungsumfang
    '
    Me.grpUSV01Versicherungsumfang.AktivesPanel = True
    Me.grpUSV01Versicherungsumfang.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
    Me.grpUSV01Versicherungsumfang.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
    Me.grpUSV01Versicherungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.grpUSV01Versicherungsumfang.Appearance.Options.UseBackColor = True
    Me.grpUSV01Versicherungsumfang.Appearance.Options.UseBorderColor = True
    Me.grpUSV01Versicherungsumfang.Appearance.Options.UseFont = True
    Me.grpUSV01Versicherungsumfang.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.grpUSV01Versicherungsumfang.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
    Me.grpUSV01Versicherungsumfang.AppearanceCaption.Options.UseFont = True
    Me.grpUSV01Versicherungsumfang.AppearanceCaption.Options.UseForeColor = True
    Me.grpUSV01Versicherungsumfang.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.info01Versicherungsumfang)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.sufVertragsmaximierung)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.cmbVersicherungssumme)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.cmbPauschal)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.lblPauschal)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.lblVersicherungssumme)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.curVSUPersonenschäden)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.intVertragsmaximierung)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.lblVertragsmaximierung)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.lblVSUPersonenschäden)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.sufVSUPersonenschäden)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.curPersonenmaximierung)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.sufVSUVermögensschäden)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.sufPersonenmaximierung)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.sufVSUSachschäden)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.lblPersonenmaximierung)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.curVSUVermögensschäden)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.lblVSUVermögensschäden)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.curVSUSachschäden)
    Me.grpUSV01Versicherungsumfang.Controls.Add(Me.lblVSUSachschäden)
    Me.grpUSV01Versicherungsumfang.FireScrollEventOnMouseWheel = True
    Me.grpUSV01Versicherungsumfang.Label = "Versicherungsumfang"
    Me.grpUSV01Versicherungsumfang.Location = New System.Drawing.Point(0, 1295)
    Me.grpUSV01Versicherungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.grpUSV01Versicherungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
    Me.grpUSV01Versicherungsumfang.Margin = New System.Windows.Forms.Padding(5)
    Me.grpUSV01Versicherungsumfang.Name = "grpUSV01Versicherungsumfang"
    Me.grpUSV01Versicherungsumfang.Padding = New System.Windows.Forms.Padding(5)
    Me.grpUSV01Versicherungsumfang.Size = New System.Drawing.Size(944, 260)
    Me.grpUSV01Versicherungsumfang.TabIndex = 1
    Me.grpUSV01Versicherungsumfang.Visible = False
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
    'sufVertragsmaximierung
    '
    Me.sufVertragsmaximierung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.sufVertragsmaximierung.Appearance.ForeColor = System.Drawing.Color.Black
    Me.sufVertragsmaximierung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.sufVertragsmaximierung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.sufVertragsmaximierung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.sufVertragsmaximierung.Location = New System.Drawing.Point(391, 195)
    Me.sufVertragsmaximierung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.sufVertragsmaximierung.LookAndFeel.UseDefaultLookAndFeel = False
    Me.sufVertragsmaximierung.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.sufVertragsmaximierung.Name = "sufVertragsmaximierung"
    Me.sufVertragsmaximierung.Size = New System.Drawing.Size(31, 14)
    Me.sufVertragsmaximierung.TabIndex = 16
    Me.sufVertragsmaximierung.Text = "-fach"
    '
    'cmbVersicherungssumme
    '
    Me.cmbVersicherungssumme.EditValue = "3.000.000 € pauschal für Personen-, Sach- und Vermögensschäden"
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
    Me.cmbVersicherungssumme.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
    Me.cmbVersicherungssumme.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
    Me.cmbVersicherungssumme.Properties.Items.AddRange(New Object() {"2.000.000 € Personen, 1.000.000 € pauschal für Sach- und Vermögensschäden", "2.000.000 € pauschal für Personen-, Sach- und Vermögensschäden", "3.000.000 € pauschal für Personen-, Sach- und Vermögensschäden", "5.000.000 € pauschal für Personen-, Sach- und Vermögensschäden", "Abweichende Grundversicherungssumme"})
    Me.cmbVersicherungssumme.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.cmbVersicherungssumme.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.cmbVersicherungssumme.Properties.NullText = "Bitte wählen Sie..."
    Me.cmbVersicherungssumme.ShowErrorMsg = True
    Me.cmbVersicherungssumme.Size = New System.Drawing.Size(561, 25)
    Me.cmbVersicherungssumme.TabIndex = 1
    '
    'cmbPauschal
    '
    Me.cmbPauschal.Fehlermeldung = Nothing
    Me.cmbPauschal.IsError = False
    Me.cmbPauschal.IsPflichtfeld = False
    Me.cmbPauschal.IsReadOnly = False
    Me.cmbPauschal.Location = New System.Drawing.Point(337, 223)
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
    Me.cmbPauschal.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.cmbPauschal.Properties.AppearanceDropDown.Options.UseFont = True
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
    Me.cmbPauschal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
    Me.cmbPauschal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.cmbPauschal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.cmbPauschal.ShowErrorMsg = True
    Me.cmbPauschal.Size = New System.Drawing.Size(120, 25)
    Me.cmbPauschal.TabIndex = 18
    '
    'lblPauschal
    '
    Me.lblPauschal.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.lblPauschal.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblPauschal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblPauschal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblPauschal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.lblPauschal.Location = New System.Drawing.Point(17, 229)
    Me.lblPauschal.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblPauschal.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblPauschal.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblPauschal.Name = "lblPauschal"
    Me.lblPauschal.Size = New System.Drawing.Size(245, 16)
    Me.lblPauschal.TabIndex = 17
    Me.lblPauschal.Text = "Pauschal für"
    '
    'lblVersicherungssumme
    '
    Me.lblVersicherungssumme.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.lblVersicherungssumme.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblVersicherungssumme.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblVersicherungssumme.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblVersicherungssumme.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.lblVersicherungssumme.Location = New System.Drawing.Point(17, 37)
    Me.lblVersicherungssumme.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblVersicherungssumme.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblVersicherungssumme.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblVersicherungssumme.Name = "lblVersicherungssumme"
    Me.lblVersicherungssumme.Size = New System.Drawing.Size(245, 16)
    Me.lblVersicherungssumme.TabIndex = 0
    Me.lblVersicherungssumme.Text = "Grundversicherungssumme"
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
    Me.curVSUPersonenschäden.Location = New System.Drawing.Point(337, 63)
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
    Me.curVSUPersonenschäden.Round1000 = False
    Me.curVSUPersonenschäden.ShowErrorMsg = True
    Me.curVSUPersonenschäden.ShowZeroValue = False
    Me.curVSUPersonenschäden.Size = New System.Drawing.Size(120, 25)
    Me.curVSUPersonenschäden.TabIndex = 3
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
    Me.intVertragsmaximierung.Location = New System.Drawing.Point(337, 191)
    Me.intVertragsmaximierung.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
    Me.intVertragsmaximierung.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.intVertragsmaximierung.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.intVertragsmaximierung.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.intVertragsmaximierung.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.intVertragsmaximierung.Name = "intVertragsmaximierung"
    Me.intVertragsmaximierung.NullByDisabled = True
    Me.intVertragsmaximierung.NumericFormat = "n0"
    Me.intVertragsmaximierung.Precision = 0
    Me.intVertragsmaximierung.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
    Me.intVertragsmaximierung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.intVertragsmaximierung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.intVertragsmaximierung.Properties.Appearance.Options.UseFont = True
    Me.intVertragsmaximierung.Properties.Appearance.Options.UseForeColor = True
    Me.intVertragsmaximierung.Properties.Appearance.Options.UseTextOptions = True
    Me.intVertragsmaximierung.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.intVertragsmaximierung.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.intVertragsmaximierung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.intVertragsmaximierung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.intVertragsmaximierung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.intVertragsmaximierung.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.intVertragsmaximierung.Properties.AppearanceDisabled.Options.UseFont = True
    Me.intVertragsmaximierung.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.intVertragsmaximierung.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.intVertragsmaximierung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.intVertragsmaximierung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.intVertragsmaximierung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.intVertragsmaximierung.Properties.AppearanceFocused.Options.UseFont = True
    Me.intVertragsmaximierung.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.intVertragsmaximierung.Properties.AppearanceFocused.Options.UseTextOptions = True
    Me.intVertragsmaximierung.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.intVertragsmaximierung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.intVertragsmaximierung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.intVertragsmaximierung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.intVertragsmaximierung.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.intVertragsmaximierung.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.intVertragsmaximierung.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.intVertragsmaximierung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.intVertragsmaximierung.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.intVertragsmaximierung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.intVertragsmaximierung.Properties.AutoHeight = False
    Me.intVertragsmaximierung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.intVertragsmaximierung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.intVertragsmaximierung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.intVertragsmaximierung.Round1000 = False
    Me.intVertragsmaximierung.ShowErrorMsg = True
    Me.intVertragsmaximierung.ShowZeroValue = False
    Me.intVertragsmaximierung.Size = New System.Drawing.Size(50, 25)
    Me.intVertragsmaximierung.TabIndex = 15
    '
    'lblVertragsmaximierung
    '
    Me.lblVertragsmaximierung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.lblVertragsmaximierung.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblVertragsmaximierung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblVertragsmaximierung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblVertragsmaximierung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.lblVertragsmaximierung.Location = New System.Drawing.Point(17, 197)
    Me.lblVertragsmaximierung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblVertragsmaximierung.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblVertragsmaximierung.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblVertragsmaximierung.Name = "lblVertragsmaximierung"
    Me.lblVertragsmaximierung.Size = New System.Drawing.Size(245, 16)
    Me.lblVertragsmaximierung.TabIndex = 14
    Me.lblVertragsmaximierung.Text = "Vertragsmaximierung"
    '
    'lblVSUPersonenschäden
    '
    Me.lblVSUPersonenschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.lblVSUPersonenschäden.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblVSUPersonenschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblVSUPersonenschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblVSUPersonenschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.lblVSUPersonenschäden.Location = New System.Drawing.Point(17, 69)
    Me.lblVSUPersonenschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblVSUPersonenschäden.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblVSUPersonenschäden.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
    Me.lblVSUPersonenschäden.Name = "lblVSUPersonenschäden"
    Me.lblVSUPersonenschäden.Size = New System.Drawing.Size(245, 16)
    Me.lblVSUPersonenschäden.TabIndex = 2
    Me.lblVSUPersonenschäden.Text = "Personenschäden"
    '
    'sufVSUPersonenschäden
    '
    Me.sufVSUPersonenschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.sufVSUPersonenschäden.Appearance.ForeColor = System.Drawing.Color.Black
    Me.sufVSUPersonenschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.sufVSUPersonenschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.sufVSUPersonenschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.sufVSUPersonenschäden.Location = New System.Drawing.Point(461, 67)
    Me.sufVSUPersonenschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.sufVSUPersonenschäden.LookAndFeel.UseDefaultLookAndFeel = False
    Me.sufVSUPersonenschäden.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.sufVSUPersonenschäden.Name = "sufVSUPersonenschäden"
    Me.sufVSUPersonenschäden.Size = New System.Drawing.Size(8, 14)
    Me.sufVSUPersonenschäden.TabIndex = 4
    Me.sufVSUPersonenschäden.Text = "€"
    '
    'curPersonenmaximierung
    '
    Me.curPersonenmaximierung.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curPersonenmaximierung.EditValue = ""
    Me.curPersonenmaximierung.Fehlermeldung = Nothing
    Me.curPersonenmaximierung.HideValueByDisabling = False
    Me.curPersonenmaximierung.IsError = False
    Me.curPersonenmaximierung.IsPflichtfeld = False
    Me.curPersonenmaximierung.IsReadOnly = False
    Me.curPersonenmaximierung.KillValueByDisabling = True
    Me.curPersonenmaximierung.Location = New System.Drawing.Point(337, 95)
    Me.curPersonenmaximierung.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
    Me.curPersonenmaximierung.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.curPersonenmaximierung.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curPersonenmaximierung.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.curPersonenmaximierung.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.curPersonenmaximierung.Name = "curPersonenmaximierung"
    Me.curPersonenmaximierung.NullByDisabled = True
    Me.curPersonenmaximierung.NumericFormat = "n0"
    Me.curPersonenmaximierung.Precision = 0
    Me.curPersonenmaximierung.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
    Me.curPersonenmaximierung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.curPersonenmaximierung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.curPersonenmaximierung.Properties.Appearance.Options.UseFont = True
    Me.curPersonenmaximierung.Properties.Appearance.Options.UseForeColor = True
    Me.curPersonenmaximierung.Properties.Appearance.Options.UseTextOptions = True
    Me.curPersonenmaximierung.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.curPersonenmaximierung.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.curPersonenmaximierung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curPersonenmaximierung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.curPersonenmaximierung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.curPersonenmaximierung.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.curPersonenmaximierung.Properties.AppearanceDisabled.Options.UseFont = True
    Me.curPersonenmaximierung.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.curPersonenmaximierung.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.curPersonenmaximierung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.curPersonenmaximierung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.curPersonenmaximierung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.curPersonenmaximierung.Properties.AppearanceFocused.Options.UseFont = True
    Me.curPersonenmaximierung.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.curPersonenmaximierung.Properties.AppearanceFocused.Options.UseTextOptions = True
    Me.curPersonenmaximierung.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.curPersonenmaximierung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curPersonenmaximierung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.curPersonenmaximierung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.curPersonenmaximierung.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.curPersonenmaximierung.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.curPersonenmaximierung.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.curPersonenmaximierung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.curPersonenmaximierung.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curPersonenmaximierung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.curPersonenmaximierung.Properties.AutoHeight = False
    Me.curPersonenmaximierung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.curPersonenmaximierung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.curPersonenmaximierung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.curPersonenmaximierung.Round1000 = False
    Me.curPersonenmaximierung.ShowErrorMsg = True
    Me.curPersonenmaximierung.ShowZeroValue = False
    Me.curPersonenmaximierung.Size = New System.Drawing.Size(120, 25)
    Me.curPersonenmaximierung.TabIndex = 6
    '
    'sufVSUVermögensschäden
    '
    Me.sufVSUVermögensschäden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.sufVSUVermögensschäden.Appearance.ForeColor = System.Drawing.Color.Black
    Me.sufVSUVermögensschäden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.sufVSUVermögensschäden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.sufVSUVermögensschäden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.sufVSUVermögensschäden.Location = New System.Drawing.Point(461, 163)
    Me.sufVSUVermögensschäden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.sufVSUVermögensschäden.LookAndFeel.UseDefaultLookAndFeel = False
    Me.sufVSUVermögensschäden.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.sufVSUVermögensschäden.Name = "sufVSUVermögensschäden"
    Me.sufVSUVermögensschäden.Size = New System.Drawing.Size(8, 14)
    Me.sufVSUVermögensschäden.TabIndex = 13
    Me.sufVSUVermögensschäden.Text = "€"
    '
    'sufPersonenmaximierung
    '
    Me.sufPersonenmaximierung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.sufPersonenmaximierung.Appearance.ForeColor = System.Drawing.Color.Black
  End Sub

End Class

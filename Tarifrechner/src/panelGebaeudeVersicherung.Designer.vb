Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeVersicherung))
        Me.cmbBetriebsunterbrechung.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbBetriebsunterbrechung.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBetriebsunterbrechung.ShowErrorMsg = True
        Me.cmbBetriebsunterbrechung.Size = New System.Drawing.Size(340, 25)
        Me.cmbBetriebsunterbrechung.TabIndex = 1
        Me.cmbBetriebsunterbrechung.Tag = "Save"
        '
        'infoCalc_GG_VSU3
        '
        Me.infoCalc_GG_VSU3.Image = CType(resources.GetObject("infoCalc_GG_VSU3.Image"), System.Drawing.Image)
        Me.infoCalc_GG_VSU3.Location = New System.Drawing.Point(74, 138)
        Me.infoCalc_GG_VSU3.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_GG_VSU3.Name = "infoCalc_GG_VSU3"
        Me.infoCalc_GG_VSU3.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_GG_VSU3.TabIndex = 456
        Me.infoCalc_GG_VSU3.TabStop = False
        '
        'infoCalc_GG_VSU1
        '
        Me.infoCalc_GG_VSU1.Image = CType(resources.GetObject("infoCalc_GG_VSU1.Image"), System.Drawing.Image)
        Me.infoCalc_GG_VSU1.Location = New System.Drawing.Point(178, 106)
        Me.infoCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_GG_VSU1.Name = "infoCalc_GG_VSU1"
        Me.infoCalc_GG_VSU1.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_GG_VSU1.TabIndex = 455
        Me.infoCalc_GG_VSU1.TabStop = False
        Me.infoCalc_GG_VSU1.Visible = False
        '
        'sufCalc_GG_VSU1
        '
        Me.sufCalc_GG_VSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufCalc_GG_VSU1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufCalc_GG_VSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufCalc_GG_VSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufCalc_GG_VSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufCalc_GG_VSU1.Location = New System.Drawing.Point(435, 106)
        Me.sufCalc_GG_VSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufCalc_GG_VSU1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufCalc_GG_VSU1.Name = "sufCalc_GG_VSU1"
        Me.sufCalc_GG_VSU1.Size = New System.Drawing.Size(8, 14)
        Me.sufCalc_GG_VSU1.TabIndex = 6
        Me.sufCalc_GG_VSU1.Text = "€"
        '
        'sufCalc_GG_VSU3
        '
        Me.sufCalc_GG_VSU3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufCalc_GG_VSU3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufCalc_GG_VSU3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufCalc_GG_VSU3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufCalc_GG_VSU3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufCalc_GG_VSU3.Location = New System.Drawing.Point(435, 138)
        Me.sufCalc_GG_VSU3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufCalc_GG_VSU3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufCalc_GG_VSU3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufCalc_GG_VSU3.Name = "sufCalc_GG_VSU3"
        Me.sufCalc_GG_VSU3.Size = New System.Drawing.Size(8, 14)
        Me.sufCalc_GG_VSU3.TabIndex = 9
        Me.sufCalc_GG_VSU3.Text = "€"
        '
        'sufCalc_GG_VSU
        '
        Me.sufCalc_GG_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufCalc_GG_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufCalc_GG_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufCalc_GG_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufCalc_GG_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufCalc_GG_VSU.Location = New System.Drawing.Point(435, 170)
        Me.sufCalc_GG_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufCalc_GG_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufCalc_GG_VSU.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufCalc_GG_VSU.Name = "sufCalc_GG_VSU"
        Me.sufCalc_GG_VSU.Size = New System.Drawing.Size(8, 14)
        Me.sufCalc_GG_VSU.TabIndex = 12
        Me.sufCalc_GG_VSU.Text = "€"
        '
        'lblCalc_GG_VSU1
        '
        Me.lblCalc_GG_VSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_GG_VSU1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_GG_VSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCalc_GG_VSU1.Location = New System.Drawing.Point(12, 106)
        Me.lblCalc_GG_VSU1.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_GG_VSU1.Name = "lblCalc_GG_VSU1"
        Me.lblCalc_GG_VSU1.Size = New System.Drawing.Size(161, 14)
        Me.lblCalc_GG_VSU1.TabIndex = 4
        Me.lblCalc_GG_VSU1.Text = "Gesamterstellungskosten"
        '
        'curCalc_GG_VSU3
        '
        Me.curCalc_GG_VSU3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU3.EditValue = ""
        Me.curCalc_GG_VSU3.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU3.HideValueByDisabling = True
        Me.curCalc_GG_VSU3.IsError = False
        Me.curCalc_GG_VSU3.IsPflichtfeld = False
        Me.curCalc_GG_VSU3.IsReadOnly = False
        Me.curCalc_GG_VSU3.KillValueByDisabling = False
        Me.curCalc_GG_VSU3.Location = New System.Drawing.Point(340, 133)
        Me.curCalc_GG_VSU3.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curCalc_GG_VSU3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU3.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU3.Name = "curCalc_GG_VSU3"
        Me.curCalc_GG_VSU3.NullByDisabled = True
        Me.curCalc_GG_VSU3.NumericFormat = "n0"
        Me.curCalc_GG_VSU3.Precision = 0
        Me.curCalc_GG_VSU3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU3.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU3.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU3.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_GG_VSU3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU3.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU3.Properties.AutoHeight = False
        Me.curCalc_GG_VSU3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU3.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU3.Round1000 = False
        Me.curCalc_GG_VSU3.ShowErrorMsg = True
        Me.curCalc_GG_VSU3.ShowZeroValue = False
        Me.curCalc_GG_VSU3.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU3.TabIndex = 8
        Me.curCalc_GG_VSU3.Tag = "Save"
        '
        'curCalc_GG_VSU1
        '
        Me.curCalc_GG_VSU1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU1.EditValue = ""
        Me.curCalc_GG_VSU1.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU1.HideValueByDisabling = True
        Me.curCalc_GG_VSU1.IsError = False
        Me.curCalc_GG_VSU1.IsPflichtfeld = False
        Me.curCalc_GG_VSU1.IsReadOnly = False
        Me.curCalc_GG_VSU1.KillValueByDisabling = False
        Me.curCalc_GG_VSU1.Location = New System.Drawing.Point(340, 101)
        Me.curCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curCalc_GG_VSU1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU1.Name = "curCalc_GG_VSU1"
        Me.curCalc_GG_VSU1.NullByDisabled = True
        Me.curCalc_GG_VSU1.NumericFormat = "n0"
        Me.curCalc_GG_VSU1.Precision = 0
        Me.curCalc_GG_VSU1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU1.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU1.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU1.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU1.Properties.AutoHeight = False
        Me.curCalc_GG_VSU1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU1.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU1.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_GG_VSU1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU1.Properties.ValidateOnEnterKey = True
        Me.curCalc_GG_VSU1.Round1000 = False
        Me.curCalc_GG_VSU1.ShowErrorMsg = True
        Me.curCalc_GG_VSU1.ShowZeroValue = False
        Me.curCalc_GG_VSU1.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU1.TabIndex = 5
        Me.curCalc_GG_VSU1.Tag = "Save"
        '
        'lblCalc_GG_VSU3
        '
        Me.lblCalc_GG_VSU3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_GG_VSU3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_GG_VSU3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_GG_VSU3.Location = New System.Drawing.Point(12, 138)
        Me.lblCalc_GG_VSU3.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU3.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblCalc_GG_VSU3.Name = "lblCalc_GG_VSU3"
        Me.lblCalc_GG_VSU3.Size = New System.Drawing.Size(57, 14)
        Me.lblCalc_GG_VSU3.TabIndex = 7
        Me.lblCalc_GG_VSU3.Text = "Vorsorge"
        '
        'curCalc_GG_VSU
        '
        Me.curCalc_GG_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU.EditValue = ""
        Me.curCalc_GG_VSU.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU.HideValueByDisabling = False
        Me.curCalc_GG_VSU.IsError = False
        Me.curCalc_GG_VSU.IsPflichtfeld = False
        Me.curCalc_GG_VSU.IsReadOnly = True
        Me.curCalc_GG_VSU.KillValueByDisabling = True
        Me.curCalc_GG_VSU.Location = New System.Drawing.Point(340, 165)
        Me.curCalc_GG_VSU.Margin = New System.Windows.Forms.Padding(5, 11, 5, 4)
        Me.curCalc_GG_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU.Name = "curCalc_GG_VSU"
        Me.curCalc_GG_VSU.NullByDisabled = True
        Me.curCalc_GG_VSU.NumericFormat = "n0"
        Me.curCalc_GG_VSU.Precision = 0
        Me.curCalc_GG_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_GG_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_GG_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_GG_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_GG_VSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU.Properties.AutoHeight = False
        Me.curCalc_GG_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_GG_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU.Properties.ReadOnly = True
        Me.curCalc_GG_VSU.Round1000 = False
        Me.curCalc_GG_VSU.ShowErrorMsg = True
        Me.curCalc_GG_VSU.ShowZeroValue = False
        Me.curCalc_GG_VSU.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU.TabIndex = 11
        Me.curCalc_GG_VSU.TabStop = False
        '
        'lblCalc_GG_VSU
        '
        Me.lblCalc_GG_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblCalc_GG_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_GG_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_GG_VSU.Location = New System.Drawing.Point(12, 170)
        Me.lblCalc_GG_VSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_GG_VSU.Name = "lblCalc_GG_VSU"
        Me.lblCalc_GG_VSU.Size = New System.Drawing.Size(97, 14)
        Me.lblCalc_GG_VSU.TabIndex = 10
        Me.lblCalc_GG_VSU.Text = "Gesamtsumme"
        '
        'grp04ZusGefahren
        '
        Me.grp04ZusGefahren.AktivesPanel = False
        Me.grp04ZusGefahren.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp04ZusGefahren.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp04ZusGefahren.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04ZusGefahren.Appearance.Options.UseBackColor = True
        Me.grp04ZusGefahren.Appearance.Options.UseBorderColor = True
        Me.grp04ZusGefahren.Appearance.Options.UseFont = True
        Me.grp04ZusGefahren.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04ZusGefahren.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp04ZusGefahren.AppearanceCaption.Options.UseFont = True
        Me.grp04ZusGefahren.AppearanceCaption.Options.UseForeColor = True
        Me.grp04ZusGefahren.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04ZusGefahren.Controls.Add(Me.PictureBox3)
        Me.grp04ZusGefahren.Controls.Add(Me.GenLabel7)
        Me.grp04ZusGefahren.Controls.Add(Me.GenLabel8)
        Me.grp04ZusGefahren.Controls.Add(Me.hinweisElementar)
        Me.grp04ZusGefahren.Controls.Add(Me.unitCalc_Elementar_F)
        Me.grp04ZusGefahren.Controls.Add(Me.bsCalc_Elementar_ST)
        Me.grp04ZusGefahren.Controls.Add(Me.unitCalc_Fahrzeuganprall_F)
        Me.grp04ZusGefahren.Controls.Add(Me.bsCalc_Fahrzeuganprall_F)
        Me.grp04ZusGefahren.Controls.Add(Me.chkCalc_Opt3_Elementar)
        Me.grp04ZusGefahren.Controls.Add(Me.unitCalc_Unruhen_F)
        Me.grp04ZusGefahren.Controls.Add(Me.bsCalc_Unruhen_F)
        Me.grp04ZusGefahren.Controls.Add(Me.chkCalc_Opt2_Fahrzeuganprall)
        Me.grp04ZusGefahren.Controls.Add(Me.chkCalc_Opt1_Unruhen)
        Me.grp04ZusGefahren.FireScrollEventOnMouseWheel = True
        Me.grp04ZusGefahren.Label = "Zusätzlich versicherbare Gefahren (gemäß Ziffer 4.5) - für alle Gebäude eines Ver" & _
            "sicherungsortes"
        Me.grp04ZusGefahren.Location = New System.Drawing.Point(0, 566)
        Me.grp04ZusGefahren.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04ZusGefahren.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04ZusGefahren.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04ZusGefahren.Name = "grp04ZusGefahren"
        Me.grp04ZusGefahren.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04ZusGefahren.Size = New System.Drawing.Size(910, 183)
        Me.grp04ZusGefahren.TabIndex = 3
        Me.grp04ZusGefahren.UseDisabledStatePainter = False
        Me.grp04ZusGefahren.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox3.TabIndex = 464
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel7.Location = New System.Drawing.Point(580, 27)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel7.TabIndex = 463
        Me.GenLabel7.Text = "ST"
        Me.GenLabel7.ToolTip = "Sturm"
        Me.GenLabel7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel8.Location = New System.Drawing.Point(340, 27)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel8.TabIndex = 461
        Me.GenLabel8.Text = "FE"
        Me.GenLabel8.ToolTip = "Feuer"
        Me.GenLabel8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'hinweisElementar
        '
        Me.hinweisElementar.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisElementar.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.hinweisElementar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisElementar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisElementar.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.hinweisElementar.Location = New System.Drawing.Point(12, 147)
        Me.hinweisElementar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisElementar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisElementar.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.hinweisElementar.Name = "hinweisElementar"
        Me.hinweisElementar.Size = New System.Drawing.Size(438, 28)
        Me.hinweisElementar.TabIndex = 33
        Me.hinweisElementar.Text = "Elementargefahren: Wartezeit 1 Monat ab Antragsunterzeichnung!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Annahmevorbehalt durch die " & _
            "Gesellschaft."
        Me.hinweisElementar.Visible = False
        '
        'unitCalc_Elementar_F
        '
        Me.unitCalc_Elementar_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Elementar_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Elementar_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Elementar_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Elementar_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Elementar_F.Location = New System.Drawing.Point(644, 122)
        Me.unitCalc_Elementar_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Elementar_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Elementar_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Elementar_F.Name = "unitCalc_Elementar_F"
        Me.unitCalc_Elementar_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Elementar_F.TabIndex = 32
        Me.unitCalc_Elementar_F.Text = "‰"
        '
        'bsCalc_Elementar_ST
        '
        Me.bsCalc_Elementar_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Elementar_ST.EditValue = ""
        Me.bsCalc_Elementar_ST.Fehlermeldung = Nothing
        Me.bsCalc_Elementar_ST.HideValueByDisabling = False
        Me.bsCalc_Elementar_ST.IsError = False
        Me.bsCalc_Elementar_ST.IsPflichtfeld = False
        Me.bsCalc_Elementar_ST.IsReadOnly = True
        Me.bsCalc_Elementar_ST.KillValueByDisabling = True
        Me.bsCalc_Elementar_ST.Location = New System.Drawing.Point(580, 117)
        Me.bsCalc_Elementar_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Elementar_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Elementar_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Elementar_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Elementar_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Elementar_ST.Name = "bsCalc_Elementar_ST"
        Me.bsCalc_Elementar_ST.NullByDisabled = True
        Me.bsCalc_Elementar_ST.NumericFormat = "n3"
        Me.bsCalc_Elementar_ST.Precision = 3
        Me.bsCalc_Elementar_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Elementar_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Elementar_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Elementar_ST.Properties.AutoHeight = False
        Me.bsCalc_Elementar_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Elementar_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Elementar_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Elementar_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Elementar_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Elementar_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Elementar_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Elementar_ST.Properties.ReadOnly = True
        Me.bsCalc_Elementar_ST.Round1000 = False
        Me.bsCalc_Elementar_ST.ShowErrorMsg = True
        Me.bsCalc_Elementar_ST.ShowZeroValue = False
        Me.bsCalc_Elementar_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Elementar_ST.TabIndex = 31
        Me.bsCalc_Elementar_ST.TabStop = False
        '
        'unitCalc_Fahrzeuganprall_F
        '
        Me.unitCalc_Fahrzeuganprall_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Fahrzeuganprall_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Fahrzeuganprall_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Fahrzeuganprall_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Fahrzeuganprall_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Fahrzeuganprall_F.Location = New System.Drawing.Point(404, 90)
        Me.unitCalc_Fahrzeuganprall_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Fahrzeuganprall_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Fahrzeuganprall_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Fahrzeuganprall_F.Name = "unitCalc_Fahrzeuganprall_F"
        Me.unitCalc_Fahrzeuganprall_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Fahrzeuganprall_F.TabIndex = 29
        Me.unitCalc_Fahrzeuganprall_F.Text = "‰"
    End Sub

End Class

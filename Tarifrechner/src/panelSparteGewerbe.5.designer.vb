Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGewerbe))
        Me.curCalc_GG_VSU2_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_1.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2_1.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_1.Round1000 = False
        Me.curCalc_GG_VSU2_1.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_1.ShowZeroValue = False
        Me.curCalc_GG_VSU2_1.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_1.TabIndex = 5
        Me.curCalc_GG_VSU2_1.Tag = "Save"
        Me.curCalc_GG_VSU2_1.Visible = False
        '
        'infoCalc_GG_VSU3
        '
        Me.infoCalc_GG_VSU3.Image = CType(resources.GetObject("infoCalc_GG_VSU3.Image"), System.Drawing.Image)
        Me.infoCalc_GG_VSU3.Location = New System.Drawing.Point(648, 476)
        Me.infoCalc_GG_VSU3.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_GG_VSU3.Name = "infoCalc_GG_VSU3"
        Me.infoCalc_GG_VSU3.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_GG_VSU3.TabIndex = 456
        Me.infoCalc_GG_VSU3.TabStop = False
        Me.infoCalc_GG_VSU3.Visible = False
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR4.Location = New System.Drawing.Point(435, 78)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR4.TabIndex = 5
        Me.GenLabelEUR4.Text = "€"
        '
        'GenLabelEUR7
        '
        Me.GenLabelEUR7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR7.Location = New System.Drawing.Point(435, 152)
        Me.GenLabelEUR7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR7.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR7.Name = "GenLabelEUR7"
        Me.GenLabelEUR7.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR7.TabIndex = 12
        Me.GenLabelEUR7.Text = "€"
        '
        'GenLabelEUR6
        '
        Me.GenLabelEUR6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR6.Location = New System.Drawing.Point(818, 512)
        Me.GenLabelEUR6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR6.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR6.Name = "GenLabelEUR6"
        Me.GenLabelEUR6.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR6.TabIndex = 58
        Me.GenLabelEUR6.Text = "€"
        Me.GenLabelEUR6.Visible = False
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR3.Location = New System.Drawing.Point(435, 113)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR3.TabIndex = 9
        Me.GenLabelEUR3.Text = "€"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR2.Location = New System.Drawing.Point(435, 37)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR2.TabIndex = 2
        Me.GenLabelEUR2.Text = "€"
        '
        'curCalc_GG_VSU3
        '
        Me.curCalc_GG_VSU3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU3.EditValue = ""
        Me.curCalc_GG_VSU3.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU3.HideValueByDisabling = True
        Me.curCalc_GG_VSU3.IsError = False
        Me.curCalc_GG_VSU3.IsPflichtfeld = False
        Me.curCalc_GG_VSU3.IsReadOnly = True
        Me.curCalc_GG_VSU3.KillValueByDisabling = False
        Me.curCalc_GG_VSU3.Location = New System.Drawing.Point(340, 73)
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
        Me.curCalc_GG_VSU3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_GG_VSU3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU3.Properties.AutoHeight = False
        Me.curCalc_GG_VSU3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_GG_VSU3.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU3.Properties.ReadOnly = True
        Me.curCalc_GG_VSU3.Round1000 = False
        Me.curCalc_GG_VSU3.ShowErrorMsg = True
        Me.curCalc_GG_VSU3.ShowZeroValue = False
        Me.curCalc_GG_VSU3.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU3.TabIndex = 4
        Me.curCalc_GG_VSU3.TabStop = False
        Me.curCalc_GG_VSU3.Tag = "Save"
        '
        'lblCalc_GG_VSU1
        '
        Me.lblCalc_GG_VSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_GG_VSU1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_GG_VSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCalc_GG_VSU1.Location = New System.Drawing.Point(11, 37)
        Me.lblCalc_GG_VSU1.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_GG_VSU1.Name = "lblCalc_GG_VSU1"
        Me.lblCalc_GG_VSU1.Size = New System.Drawing.Size(211, 14)
        Me.lblCalc_GG_VSU1.TabIndex = 0
        Me.lblCalc_GG_VSU1.Text = "Betriebseinrichtung und Vorsorge"
        '
        'lblCalc_GG_VSU2
        '
        Me.lblCalc_GG_VSU2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_GG_VSU2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_GG_VSU2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_GG_VSU2.Location = New System.Drawing.Point(11, 67)
        Me.lblCalc_GG_VSU2.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU2.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.lblCalc_GG_VSU2.Name = "lblCalc_GG_VSU2"
        Me.lblCalc_GG_VSU2.Size = New System.Drawing.Size(319, 28)
        Me.lblCalc_GG_VSU2.TabIndex = 3
        Me.lblCalc_GG_VSU2.Text = "Vorräte (Gold-, Silber-, Platin- sowie Schmucksachen und Uhren)"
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
        Me.curCalc_GG_VSU1.Location = New System.Drawing.Point(340, 32)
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
        Me.curCalc_GG_VSU1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.curCalc_GG_VSU1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.curCalc_GG_VSU1.TabIndex = 1
        Me.curCalc_GG_VSU1.Tag = "Save"
        '
        'lblCalc_GG_VSU3
        '
        Me.lblCalc_GG_VSU3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_GG_VSU3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_GG_VSU3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_GG_VSU3.Location = New System.Drawing.Point(586, 475)
        Me.lblCalc_GG_VSU3.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU3.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblCalc_GG_VSU3.Name = "lblCalc_GG_VSU3"
        Me.lblCalc_GG_VSU3.Size = New System.Drawing.Size(57, 14)
        Me.lblCalc_GG_VSU3.TabIndex = 50
        Me.lblCalc_GG_VSU3.Text = "Vorsorge"
        Me.lblCalc_GG_VSU3.Visible = False
        '
        'curCalc_GG_VSU2
        '
        Me.curCalc_GG_VSU2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2.EditValue = ""
        Me.curCalc_GG_VSU2.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2.HideValueByDisabling = True
        Me.curCalc_GG_VSU2.IsError = False
        Me.curCalc_GG_VSU2.IsPflichtfeld = False
        Me.curCalc_GG_VSU2.IsReadOnly = False
        Me.curCalc_GG_VSU2.KillValueByDisabling = False
        Me.curCalc_GG_VSU2.Location = New System.Drawing.Point(340, 108)
        Me.curCalc_GG_VSU2.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curCalc_GG_VSU2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2.Name = "curCalc_GG_VSU2"
        Me.curCalc_GG_VSU2.NullByDisabled = True
        Me.curCalc_GG_VSU2.NumericFormat = "n0"
        Me.curCalc_GG_VSU2.Precision = 0
        Me.curCalc_GG_VSU2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2.Round1000 = False
        Me.curCalc_GG_VSU2.ShowErrorMsg = True
        Me.curCalc_GG_VSU2.ShowZeroValue = False
        Me.curCalc_GG_VSU2.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2.TabIndex = 8
        Me.curCalc_GG_VSU2.Tag = "Save"
        '
        'lblCalc_GG_VSU
        '
        Me.lblCalc_GG_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblCalc_GG_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_GG_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_GG_VSU.Location = New System.Drawing.Point(11, 152)
        Me.lblCalc_GG_VSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_GG_VSU.Name = "lblCalc_GG_VSU"
        Me.lblCalc_GG_VSU.Size = New System.Drawing.Size(148, 17)
        Me.lblCalc_GG_VSU.TabIndex = 10
        Me.lblCalc_GG_VSU.Text = "Versicherungssumme"
        '
        'curCalc_GG_VSU4
        '
        Me.curCalc_GG_VSU4.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU4.EditValue = ""
        Me.curCalc_GG_VSU4.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU4.HideValueByDisabling = True
        Me.curCalc_GG_VSU4.IsError = False
        Me.curCalc_GG_VSU4.IsPflichtfeld = False
        Me.curCalc_GG_VSU4.IsReadOnly = False
        Me.curCalc_GG_VSU4.KillValueByDisabling = False
        Me.curCalc_GG_VSU4.Location = New System.Drawing.Point(723, 507)
        Me.curCalc_GG_VSU4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU4.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU4.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU4.Name = "curCalc_GG_VSU4"
        Me.curCalc_GG_VSU4.NullByDisabled = True
        Me.curCalc_GG_VSU4.NumericFormat = "n0"
        Me.curCalc_GG_VSU4.Precision = 0
        Me.curCalc_GG_VSU4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU4.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU4.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU4.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU4.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU4.Properties.AutoHeight = False
        Me.curCalc_GG_VSU4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU4.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU4.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_GG_VSU4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU4.Properties.ValidateOnEnterKey = True
        Me.curCalc_GG_VSU4.Round1000 = False
        Me.curCalc_GG_VSU4.ShowErrorMsg = True
        Me.curCalc_GG_VSU4.ShowZeroValue = False
        Me.curCalc_GG_VSU4.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU4.TabIndex = 57
        Me.curCalc_GG_VSU4.Tag = "Save"
        Me.curCalc_GG_VSU4.Visible = False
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
        Me.curCalc_GG_VSU.Location = New System.Drawing.Point(340, 147)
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
        Me.curCalc_GG_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_GG_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU.Properties.AutoHeight = False
    End Sub

End Class

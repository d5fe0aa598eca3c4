Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeVersicherung))
        '
        'perRZ_FE
        '
        Me.perRZ_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perRZ_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perRZ_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perRZ_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perRZ_FE.Properties.AutoHeight = False
        Me.perRZ_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perRZ_FE.Properties.DisplayFormat.FormatString = "n2"
        Me.perRZ_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perRZ_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perRZ_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perRZ_FE.Round1000 = False
        Me.perRZ_FE.ShowErrorMsg = True
        Me.perRZ_FE.ShowZeroValue = False
        Me.perRZ_FE.Size = New System.Drawing.Size(60, 25)
        Me.perRZ_FE.TabIndex = 11
        '
        'lblRisikozuschlag
        '
        Me.lblRisikozuschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisikozuschlag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikozuschlag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikozuschlag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRisikozuschlag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRisikozuschlag.Location = New System.Drawing.Point(12, 84)
        Me.lblRisikozuschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikozuschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikozuschlag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.lblRisikozuschlag.Name = "lblRisikozuschlag"
        Me.lblRisikozuschlag.Size = New System.Drawing.Size(91, 14)
        Me.lblRisikozuschlag.TabIndex = 10
        Me.lblRisikozuschlag.Text = "Risikozuschlag"
        '
        'lblSondernachlass
        '
        Me.lblSondernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSondernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSondernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSondernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSondernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSondernachlass.Location = New System.Drawing.Point(12, 52)
        Me.lblSondernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSondernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSondernachlass.Margin = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.lblSondernachlass.Name = "lblSondernachlass"
        Me.lblSondernachlass.Size = New System.Drawing.Size(100, 14)
        Me.lblSondernachlass.TabIndex = 0
        Me.lblSondernachlass.Text = "Sondernachlass"
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 460
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'GenLabel9
        '
        Me.GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel9.Location = New System.Drawing.Point(644, 53)
        Me.GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel9.TabIndex = 9
        Me.GenLabel9.Text = "%"
        '
        'perSN_ST
        '
        Me.perSN_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSN_ST.EditValue = ""
        Me.perSN_ST.Fehlermeldung = Nothing
        Me.perSN_ST.HideValueByDisabling = True
        Me.perSN_ST.IsError = False
        Me.perSN_ST.IsPflichtfeld = False
        Me.perSN_ST.IsReadOnly = False
        Me.perSN_ST.KillValueByDisabling = False
        Me.perSN_ST.Location = New System.Drawing.Point(580, 48)
        Me.perSN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perSN_ST.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSN_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSN_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSN_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perSN_ST.Name = "perSN_ST"
        Me.perSN_ST.NullByDisabled = True
        Me.perSN_ST.NumericFormat = "n1"
        Me.perSN_ST.Precision = 1
        Me.perSN_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSN_ST.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.perSN_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSN_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perSN_ST.Properties.Appearance.Options.UseFont = True
        Me.perSN_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perSN_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perSN_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSN_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSN_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSN_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSN_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSN_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSN_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSN_ST.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSN_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSN_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSN_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSN_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSN_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSN_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSN_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSN_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSN_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSN_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSN_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSN_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSN_ST.Properties.AutoHeight = False
        Me.perSN_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perSN_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perSN_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perSN_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSN_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSN_ST.Round1000 = False
        Me.perSN_ST.ShowErrorMsg = True
        Me.perSN_ST.ShowZeroValue = False
        Me.perSN_ST.Size = New System.Drawing.Size(60, 25)
        Me.perSN_ST.TabIndex = 8
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel10.Location = New System.Drawing.Point(524, 53)
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel10.TabIndex = 6
        Me.GenLabel10.Text = "%"
        '
        'perSN_LW
        '
        Me.perSN_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSN_LW.EditValue = ""
        Me.perSN_LW.Fehlermeldung = Nothing
        Me.perSN_LW.HideValueByDisabling = True
        Me.perSN_LW.IsError = False
        Me.perSN_LW.IsPflichtfeld = False
        Me.perSN_LW.IsReadOnly = False
        Me.perSN_LW.KillValueByDisabling = False
        Me.perSN_LW.Location = New System.Drawing.Point(460, 48)
        Me.perSN_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perSN_LW.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSN_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSN_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSN_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perSN_LW.Name = "perSN_LW"
        Me.perSN_LW.NullByDisabled = True
        Me.perSN_LW.NumericFormat = "n1"
        Me.perSN_LW.Precision = 1
        Me.perSN_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSN_LW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.perSN_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSN_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perSN_LW.Properties.Appearance.Options.UseFont = True
        Me.perSN_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perSN_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perSN_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSN_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSN_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSN_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSN_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSN_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSN_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSN_LW.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSN_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSN_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSN_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSN_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSN_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSN_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSN_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSN_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSN_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSN_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSN_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSN_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSN_LW.Properties.AutoHeight = False
        Me.perSN_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perSN_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perSN_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perSN_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSN_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSN_LW.Round1000 = False
        Me.perSN_LW.ShowErrorMsg = True
        Me.perSN_LW.ShowZeroValue = False
        Me.perSN_LW.Size = New System.Drawing.Size(60, 25)
        Me.perSN_LW.TabIndex = 5
        '
        'GenLabel14
        '
        Me.GenLabel14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel14.Location = New System.Drawing.Point(644, 254)
        Me.GenLabel14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel14.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel14.Name = "GenLabel14"
        Me.GenLabel14.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel14.TabIndex = 31
        Me.GenLabel14.Text = "%"
        Me.GenLabel14.Visible = False
        '
        'GenLabel12
        '
        Me.GenLabel12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel12.Location = New System.Drawing.Point(404, 52)
        Me.GenLabel12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel12.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel12.Name = "GenLabel12"
        Me.GenLabel12.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel12.TabIndex = 3
        Me.GenLabel12.Text = "%"
        '
        'GenNumericEdit3
        '
        Me.GenNumericEdit3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit3.EditValue = ""
        Me.GenNumericEdit3.Fehlermeldung = Nothing
        Me.GenNumericEdit3.HideValueByDisabling = False
        Me.GenNumericEdit3.IsError = False
        Me.GenNumericEdit3.IsPflichtfeld = False
        Me.GenNumericEdit3.IsReadOnly = True
        Me.GenNumericEdit3.KillValueByDisabling = True
        Me.GenNumericEdit3.Location = New System.Drawing.Point(580, 249)
        Me.GenNumericEdit3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.GenNumericEdit3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit3.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit3.Name = "GenNumericEdit3"
        Me.GenNumericEdit3.NullByDisabled = True
        Me.GenNumericEdit3.NumericFormat = "n1"
        Me.GenNumericEdit3.Precision = 1
        Me.GenNumericEdit3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit3.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.GenNumericEdit3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit3.Properties.AutoHeight = False
        Me.GenNumericEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit3.Properties.DisplayFormat.FormatString = "n2"
        Me.GenNumericEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit3.Properties.ReadOnly = True
        Me.GenNumericEdit3.Round1000 = False
        Me.GenNumericEdit3.ShowErrorMsg = True
        Me.GenNumericEdit3.ShowZeroValue = False
        Me.GenNumericEdit3.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit3.TabIndex = 30
        Me.GenNumericEdit3.TabStop = False
        Me.GenNumericEdit3.Visible = False
        '
        'GenLabel16
        '
        Me.GenLabel16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel16.Location = New System.Drawing.Point(580, 27)
        Me.GenLabel16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel16.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel16.Name = "GenLabel16"
        Me.GenLabel16.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel16.TabIndex = 7
        Me.GenLabel16.Text = "ST"
        Me.GenLabel16.ToolTip = "Sturm"
        Me.GenLabel16.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GenLabel17
        '
        Me.GenLabel17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel17.Location = New System.Drawing.Point(524, 254)
        Me.GenLabel17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel17.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel17.Name = "GenLabel17"
        Me.GenLabel17.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel17.TabIndex = 29
        Me.GenLabel17.Text = "%"
        Me.GenLabel17.Visible = False
        '
        'GenNumericEdit5
        '
        Me.GenNumericEdit5.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit5.EditValue = ""
        Me.GenNumericEdit5.Fehlermeldung = Nothing
        Me.GenNumericEdit5.HideValueByDisabling = False
        Me.GenNumericEdit5.IsError = False
        Me.GenNumericEdit5.IsPflichtfeld = False
        Me.GenNumericEdit5.IsReadOnly = True
        Me.GenNumericEdit5.KillValueByDisabling = True
        Me.GenNumericEdit5.Location = New System.Drawing.Point(460, 249)
        Me.GenNumericEdit5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.GenNumericEdit5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit5.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit5.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit5.Name = "GenNumericEdit5"
        Me.GenNumericEdit5.NullByDisabled = True
        Me.GenNumericEdit5.NumericFormat = "n1"
        Me.GenNumericEdit5.Precision = 1
        Me.GenNumericEdit5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit5.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.GenNumericEdit5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit5.Properties.AutoHeight = False
        Me.GenNumericEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit5.Properties.DisplayFormat.FormatString = "n2"
        Me.GenNumericEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit5.Properties.ReadOnly = True
        Me.GenNumericEdit5.Round1000 = False
        Me.GenNumericEdit5.ShowErrorMsg = True
        Me.GenNumericEdit5.ShowZeroValue = False
        Me.GenNumericEdit5.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit5.TabIndex = 28
        Me.GenNumericEdit5.TabStop = False
        Me.GenNumericEdit5.Visible = False
        '
        'GenLabel18
        '
        Me.GenLabel18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel18.Location = New System.Drawing.Point(13, 251)
        Me.GenLabel18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel18.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel18.Name = "GenLabel18"
        Me.GenLabel18.Size = New System.Drawing.Size(107, 14)
        Me.GenLabel18.TabIndex = 25
        Me.GenLabel18.Text = "Gesamtzuschlag"
        Me.GenLabel18.Visible = False
        '
        'GenLabel19
        '
        Me.GenLabel19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel19.Location = New System.Drawing.Point(460, 27)
        Me.GenLabel19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel19.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel19.Name = "GenLabel19"
        Me.GenLabel19.Size = New System.Drawing.Size(20, 14)
        Me.GenLabel19.TabIndex = 4
        Me.GenLabel19.Text = "LW"
        Me.GenLabel19.ToolTip = "Leitungswasser"
        Me.GenLabel19.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GenLabel20
        '
        Me.GenLabel20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel20.Location = New System.Drawing.Point(404, 254)
        Me.GenLabel20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel20.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel20.Name = "GenLabel20"
        Me.GenLabel20.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel20.TabIndex = 27
        Me.GenLabel20.Text = "%"
        Me.GenLabel20.Visible = False
        '
        'GenNumericEdit6
        '
        Me.GenNumericEdit6.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.EditValue = ""
        Me.GenNumericEdit6.Fehlermeldung = Nothing
        Me.GenNumericEdit6.HideValueByDisabling = False
        Me.GenNumericEdit6.IsError = False
        Me.GenNumericEdit6.IsPflichtfeld = False
        Me.GenNumericEdit6.IsReadOnly = True
        Me.GenNumericEdit6.KillValueByDisabling = True
        Me.GenNumericEdit6.Location = New System.Drawing.Point(340, 249)
        Me.GenNumericEdit6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.GenNumericEdit6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit6.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit6.Name = "GenNumericEdit6"
        Me.GenNumericEdit6.NullByDisabled = True
        Me.GenNumericEdit6.NumericFormat = "n1"
        Me.GenNumericEdit6.Precision = 1
        Me.GenNumericEdit6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit6.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.GenNumericEdit6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

    End Sub

End Class

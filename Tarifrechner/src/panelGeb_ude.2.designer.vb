Partial Class panelGebäudeRechenweg

    Inherits System.Windows.Forms.UserControl

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeRechenweg))
        Me.unitCalc_GBS_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_GBS_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_GBS_ST.Location = New System.Drawing.Point(644, 52)
        Me.unitCalc_GBS_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_ST.Name = "unitCalc_GBS_ST"
        Me.unitCalc_GBS_ST.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_ST.TabIndex = 9
        Me.unitCalc_GBS_ST.Text = "‰"
        Me.bsCalc_GBS_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_FE.EditValue = ""
        Me.bsCalc_GBS_FE.Fehlermeldung = Nothing
        Me.bsCalc_GBS_FE.HideValueByDisabling = False
        Me.bsCalc_GBS_FE.IsError = False
        Me.bsCalc_GBS_FE.IsPflichtfeld = False
        Me.bsCalc_GBS_FE.IsReadOnly = True
        Me.bsCalc_GBS_FE.KillValueByDisabling = True
        Me.bsCalc_GBS_FE.Location = New System.Drawing.Point(340, 47)
        Me.bsCalc_GBS_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_FE.Name = "bsCalc_GBS_FE"
        Me.bsCalc_GBS_FE.NullByDisabled = True
        Me.bsCalc_GBS_FE.NumericFormat = "n5"
        Me.bsCalc_GBS_FE.Precision = 5
        Me.bsCalc_GBS_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_GBS_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_FE.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_FE.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_FE.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_FE.Properties.AutoHeight = False
        Me.bsCalc_GBS_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.bsCalc_GBS_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_FE.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_FE.Properties.ReadOnly = True
        Me.bsCalc_GBS_FE.Round1000 = False
        Me.bsCalc_GBS_FE.ShowErrorMsg = True
        Me.bsCalc_GBS_FE.ShowZeroValue = False
        Me.bsCalc_GBS_FE.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_FE.TabIndex = 2
        Me.bsCalc_GBS_FE.TabStop = False
        Me.bsCalc_GBS_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_ST.EditValue = ""
        Me.bsCalc_GBS_ST.Fehlermeldung = Nothing
        Me.bsCalc_GBS_ST.HideValueByDisabling = False
        Me.bsCalc_GBS_ST.IsError = False
        Me.bsCalc_GBS_ST.IsPflichtfeld = False
        Me.bsCalc_GBS_ST.IsReadOnly = True
        Me.bsCalc_GBS_ST.KillValueByDisabling = True
        Me.bsCalc_GBS_ST.Location = New System.Drawing.Point(580, 47)
        Me.bsCalc_GBS_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_ST.Name = "bsCalc_GBS_ST"
        Me.bsCalc_GBS_ST.NullByDisabled = True
        Me.bsCalc_GBS_ST.NumericFormat = "n5"
        Me.bsCalc_GBS_ST.Precision = 5
        Me.bsCalc_GBS_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_GBS_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_GBS_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_ST.Properties.AutoHeight = False
        Me.bsCalc_GBS_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.bsCalc_GBS_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_ST.Properties.ReadOnly = True
        Me.bsCalc_GBS_ST.Round1000 = False
        Me.bsCalc_GBS_ST.ShowErrorMsg = True
        Me.bsCalc_GBS_ST.ShowZeroValue = False
        Me.bsCalc_GBS_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_ST.TabIndex = 8
        Me.bsCalc_GBS_ST.TabStop = False
        Me.unitCalc_GBS_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_GBS_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_GBS_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_GBS_F.Location = New System.Drawing.Point(404, 52)
        Me.unitCalc_GBS_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_F.Name = "unitCalc_GBS_F"
        Me.unitCalc_GBS_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_F.TabIndex = 3
        Me.unitCalc_GBS_F.Text = "‰"
        Me.unitCalc_GBS_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_GBS_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_GBS_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_GBS_LW.Location = New System.Drawing.Point(524, 52)
        Me.unitCalc_GBS_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_LW.Name = "unitCalc_GBS_LW"
        Me.unitCalc_GBS_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_LW.TabIndex = 6
        Me.unitCalc_GBS_LW.Text = "‰"
        Me.bsCalc_GBS_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_LW.EditValue = ""
        Me.bsCalc_GBS_LW.Fehlermeldung = Nothing
        Me.bsCalc_GBS_LW.HideValueByDisabling = False
        Me.bsCalc_GBS_LW.IsError = False
        Me.bsCalc_GBS_LW.IsPflichtfeld = False
        Me.bsCalc_GBS_LW.IsReadOnly = True
        Me.bsCalc_GBS_LW.KillValueByDisabling = True
        Me.bsCalc_GBS_LW.Location = New System.Drawing.Point(460, 47)
        Me.bsCalc_GBS_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_LW.Name = "bsCalc_GBS_LW"
        Me.bsCalc_GBS_LW.NullByDisabled = True
        Me.bsCalc_GBS_LW.NumericFormat = "n5"
        Me.bsCalc_GBS_LW.Precision = 5
        Me.bsCalc_GBS_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_GBS_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_LW.Properties.AutoHeight = False
        Me.bsCalc_GBS_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.bsCalc_GBS_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_LW.Properties.ReadOnly = True
        Me.bsCalc_GBS_LW.Round1000 = False
        Me.bsCalc_GBS_LW.ShowErrorMsg = True
        Me.bsCalc_GBS_LW.ShowZeroValue = False
        Me.bsCalc_GBS_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_LW.TabIndex = 5
        Me.bsCalc_GBS_LW.TabStop = False
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox4.TabIndex = 460
        Me.PictureBox4.TabStop = False
        Me.lblCalc_3_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_3_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_3_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_3_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_3_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_3_ST.Location = New System.Drawing.Point(580, 27)
        Me.lblCalc_3_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_3_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_3_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_3_ST.Name = "lblCalc_3_ST"
        Me.lblCalc_3_ST.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_3_ST.TabIndex = 7
        Me.lblCalc_3_ST.Text = "ST"
        Me.lblCalc_3_ST.ToolTip = "Sturm"
        Me.lblCalc_3_ST.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl44.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl44.Location = New System.Drawing.Point(460, 27)
        Me.LabelControl44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl44.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl44.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl44.TabIndex = 4
        Me.LabelControl44.Text = "LW"
        Me.LabelControl44.ToolTip = "Leitungswasser"
        Me.LabelControl44.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.lblCalc_3_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_3_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_3_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_3_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_3_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_3_F.Location = New System.Drawing.Point(340, 27)
        Me.lblCalc_3_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_3_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_3_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_3_F.Name = "lblCalc_3_F"
        Me.lblCalc_3_F.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_3_F.TabIndex = 1
        Me.lblCalc_3_F.Text = "FE"
        Me.lblCalc_3_F.ToolTip = "Feuer"
        Me.lblCalc_3_F.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.GenGroupBox2.AktivesPanel = False
        Me.GenGroupBox2.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.GenGroupBox2.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.GenGroupBox2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox2.Appearance.Options.UseBackColor = True
        Me.GenGroupBox2.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox2.Appearance.Options.UseFont = True
        Me.GenGroupBox2.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox2.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.GenGroupBox2.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox2.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenGroupBox2.Controls.Add(Me.curCalc_ZS5_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR60)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel93)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_SBNL_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR61)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel94)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_ZS4_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR57)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel83)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_WA_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR58)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel85)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_ZS3_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR87)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel80)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_GebNL_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR88)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel81)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_ZS2_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR84)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel63)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_BesEins_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR85)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel79)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_ZS1_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR92)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel62)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_ZusEins_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR89)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel61)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_Beitrag_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR86)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel60)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_DNL_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel82)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel84)
        Me.GenGroupBox2.Controls.Add(Me.perCalc_TNL_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR59)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_TNL_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel86)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR62)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_JBBeitrag_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel87)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR65)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_VersSt_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel88)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR71)
        Me.GenGroupBox2.Controls.Add(Me.curCalc_JNBeitrag_GL)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel89)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR74)
        Me.GenGroupBox2.Controls.Add(Me.PictureBox2)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel90)
        Me.GenGroupBox2.Controls.Add(Me.GenLabel115)
        Me.GenGroupBox2.FireScrollEventOnMouseWheel = True
        Me.GenGroupBox2.Label = "Glasversicherung"
        Me.GenGroupBox2.Location = New System.Drawing.Point(0, 1402)
        Me.GenGroupBox2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox2.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox2.Name = "GenGroupBox2"
        Me.GenGroupBox2.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox2.Size = New System.Drawing.Size(910, 603)
        Me.GenGroupBox2.TabIndex = 7
        Me.GenGroupBox2.UseDisabledStatePainter = False
        Me.curCalc_ZS5_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS5_GL.EditValue = ""
        Me.curCalc_ZS5_GL.Fehlermeldung = Nothing
        Me.curCalc_ZS5_GL.HideValueByDisabling = False
        Me.curCalc_ZS5_GL.IsError = False
        Me.curCalc_ZS5_GL.IsPflichtfeld = False
        Me.curCalc_ZS5_GL.IsReadOnly = True
        Me.curCalc_ZS5_GL.KillValueByDisabling = True
        Me.curCalc_ZS5_GL.Location = New System.Drawing.Point(340, 367)
        Me.curCalc_ZS5_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS5_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS5_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS5_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS5_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS5_GL.Name = "curCalc_ZS5_GL"
        Me.curCalc_ZS5_GL.NullByDisabled = True
        Me.curCalc_ZS5_GL.NumericFormat = "n2"
        Me.curCalc_ZS5_GL.Precision = 2
        Me.curCalc_ZS5_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS5_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS5_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS5_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS5_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS5_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS5_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS5_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS5_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS5_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS5_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS5_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS5_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS5_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS5_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS5_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS5_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS5_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS5_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS5_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS5_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS5_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS5_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS5_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS5_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS5_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS5_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS5_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS5_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS5_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS5_GL.Properties.AutoHeight = False
        Me.curCalc_ZS5_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_ZS5_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS5_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS5_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS5_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS5_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS5_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS5_GL.Properties.ReadOnly = True
        Me.curCalc_ZS5_GL.Round1000 = False
        Me.curCalc_ZS5_GL.ShowErrorMsg = True
        Me.curCalc_ZS5_GL.ShowZeroValue = False
        Me.curCalc_ZS5_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS5_GL.TabIndex = 644
        Me.curCalc_ZS5_GL.TabStop = False
        Me.GenLabelEUR60.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR60.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR60.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR60.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR60.Location = New System.Drawing.Point(435, 373)
        Me.GenLabelEUR60.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR60.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR60.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR60.Name = "GenLabelEUR60"
        Me.GenLabelEUR60.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR60.TabIndex = 645
        Me.GenLabelEUR60.Text = "€"
        Me.GenLabel93.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel93.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel93.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel93.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel93.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel93.Location = New System.Drawing.Point(12, 373)
        Me.GenLabel93.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel93.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel93.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel93.Name = "GenLabel93"
        Me.GenLabel93.Size = New System.Drawing.Size(104, 14)
        Me.GenLabel93.TabIndex = 643
        Me.GenLabel93.Text = "Zwischensumme"
        'curCalc_SBNL_GL
        Me.curCalc_SBNL_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_SBNL_GL.EditValue = ""
        Me.curCalc_SBNL_GL.Fehlermeldung = Nothing
        Me.curCalc_SBNL_GL.HideValueByDisabling = False
        Me.curCalc_SBNL_GL.IsError = False
        Me.curCalc_SBNL_GL.IsPflichtfeld = False
        Me.curCalc_SBNL_GL.IsReadOnly = True
        Me.curCalc_SBNL_GL.KillValueByDisabling = True
        Me.curCalc_SBNL_GL.Location = New System.Drawing.Point(340, 335)
        Me.curCalc_SBNL_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_SBNL_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_SBNL_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_SBNL_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    End Sub

End Class

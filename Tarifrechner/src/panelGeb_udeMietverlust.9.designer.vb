Partial Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'perCalc_Abw_GS
        '
        Me.perCalc_Abw_GS.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Abw_GS.Properties.ReadOnly = True
        Me.perCalc_Abw_GS.Round1000 = False
        Me.perCalc_Abw_GS.ShowErrorMsg = True
        Me.perCalc_Abw_GS.ShowZeroValue = False
        Me.perCalc_Abw_GS.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Abw_GS.TabIndex = 17
        Me.perCalc_Abw_GS.TabStop = False
        '
        'lblAnfrage_F
        '
        Me.lblAnfrage_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblAnfrage_F.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblAnfrage_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAnfrage_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAnfrage_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAnfrage_F.Location = New System.Drawing.Point(340, 63)
        Me.lblAnfrage_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAnfrage_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAnfrage_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAnfrage_F.Name = "lblAnfrage_F"
        Me.lblAnfrage_F.Size = New System.Drawing.Size(55, 17)
        Me.lblAnfrage_F.TabIndex = 6
        Me.lblAnfrage_F.Text = "Anfrage"
        Me.lblAnfrage_F.Visible = False
        '
        'perCalc_Abw_ST
        '
        Me.perCalc_Abw_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_ST.EditValue = ""
        Me.perCalc_Abw_ST.Fehlermeldung = Nothing
        Me.perCalc_Abw_ST.HideValueByDisabling = False
        Me.perCalc_Abw_ST.IsError = False
        Me.perCalc_Abw_ST.IsPflichtfeld = False
        Me.perCalc_Abw_ST.IsReadOnly = True
        Me.perCalc_Abw_ST.KillValueByDisabling = True
        Me.perCalc_Abw_ST.Location = New System.Drawing.Point(580, 123)
        Me.perCalc_Abw_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Abw_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Abw_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Abw_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Abw_ST.Name = "perCalc_Abw_ST"
        Me.perCalc_Abw_ST.NullByDisabled = True
        Me.perCalc_Abw_ST.NumericFormat = "n1"
        Me.perCalc_Abw_ST.Precision = 1
        Me.perCalc_Abw_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.perCalc_Abw_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Abw_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Abw_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Abw_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Abw_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Abw_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Abw_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Abw_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Abw_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Abw_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Abw_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Abw_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Abw_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Abw_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Abw_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Abw_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Abw_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Abw_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_ST.Properties.AutoHeight = False
        Me.perCalc_Abw_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.perCalc_Abw_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Abw_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_ST.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Abw_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Abw_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Abw_ST.Properties.ReadOnly = True
        Me.perCalc_Abw_ST.Round1000 = False
        Me.perCalc_Abw_ST.ShowErrorMsg = True
        Me.perCalc_Abw_ST.ShowZeroValue = False
        Me.perCalc_Abw_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Abw_ST.TabIndex = 15
        Me.perCalc_Abw_ST.TabStop = False
        '
        'lblAnfrage_ST
        '
        Me.lblAnfrage_ST.Appearance.Font = New System.Drawing.Font("Tahoma", 8.2!, System.Drawing.FontStyle.Bold)
        Me.lblAnfrage_ST.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblAnfrage_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAnfrage_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAnfrage_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAnfrage_ST.Location = New System.Drawing.Point(580, 63)
        Me.lblAnfrage_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAnfrage_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAnfrage_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAnfrage_ST.Name = "lblAnfrage_ST"
        Me.lblAnfrage_ST.Size = New System.Drawing.Size(55, 17)
        Me.lblAnfrage_ST.TabIndex = 12
        Me.lblAnfrage_ST.Text = "Anfrage"
        Me.lblAnfrage_ST.Visible = False
        '
        'unitCalc_Abw_GS
        '
        Me.unitCalc_Abw_GS.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Abw_GS.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Abw_GS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Abw_GS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Abw_GS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Abw_GS.Location = New System.Drawing.Point(765, 128)
        Me.unitCalc_Abw_GS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Abw_GS.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Abw_GS.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Abw_GS.Name = "unitCalc_Abw_GS"
        Me.unitCalc_Abw_GS.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Abw_GS.TabIndex = 18
        Me.unitCalc_Abw_GS.Text = "%"
        '
        'chkCalc_ST
        '
        Me.chkCalc_ST.Fehlermeldung = Nothing
        Me.chkCalc_ST.IsError = False
        Me.chkCalc_ST.IsPflichtfeld = False
        Me.chkCalc_ST.KillCheckByDisabling = True
        Me.chkCalc_ST.Location = New System.Drawing.Point(580, 27)
        Me.chkCalc_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_ST.Name = "chkCalc_ST"
        Me.chkCalc_ST.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_ST.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_ST.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.Caption = "ST"
        Me.chkCalc_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_ST.Size = New System.Drawing.Size(63, 19)
        Me.chkCalc_ST.TabIndex = 3
        Me.chkCalc_ST.Tag = "Save"
        Me.chkCalc_ST.ToolTip = "Sturm"
        Me.chkCalc_ST.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'perCalc_Abw_LW
        '
        Me.perCalc_Abw_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_LW.EditValue = ""
        Me.perCalc_Abw_LW.Fehlermeldung = Nothing
        Me.perCalc_Abw_LW.HideValueByDisabling = False
        Me.perCalc_Abw_LW.IsError = False
        Me.perCalc_Abw_LW.IsPflichtfeld = False
        Me.perCalc_Abw_LW.IsReadOnly = True
        Me.perCalc_Abw_LW.KillValueByDisabling = True
        Me.perCalc_Abw_LW.Location = New System.Drawing.Point(460, 123)
        Me.perCalc_Abw_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Abw_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Abw_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Abw_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Abw_LW.Name = "perCalc_Abw_LW"
        Me.perCalc_Abw_LW.NullByDisabled = True
        Me.perCalc_Abw_LW.NumericFormat = "n1"
        Me.perCalc_Abw_LW.Precision = 1
        Me.perCalc_Abw_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.perCalc_Abw_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Abw_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Abw_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Abw_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Abw_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Abw_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Abw_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_LW.Properties.AutoHeight = False
        Me.perCalc_Abw_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.perCalc_Abw_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Abw_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_LW.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Abw_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Abw_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Abw_LW.Properties.ReadOnly = True
        Me.perCalc_Abw_LW.Round1000 = False
        Me.perCalc_Abw_LW.ShowErrorMsg = True
        Me.perCalc_Abw_LW.ShowZeroValue = False
        Me.perCalc_Abw_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Abw_LW.TabIndex = 13
        Me.perCalc_Abw_LW.TabStop = False
        '
        'lblAnfrage_LW
        '
        Me.lblAnfrage_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblAnfrage_LW.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblAnfrage_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAnfrage_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAnfrage_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAnfrage_LW.Location = New System.Drawing.Point(460, 63)
        Me.lblAnfrage_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAnfrage_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAnfrage_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAnfrage_LW.Name = "lblAnfrage_LW"
        Me.lblAnfrage_LW.Size = New System.Drawing.Size(55, 17)
        Me.lblAnfrage_LW.TabIndex = 9
        Me.lblAnfrage_LW.Text = "Anfrage"
        Me.lblAnfrage_LW.Visible = False
        '
        'unitCalc_Abw_ST
        '
        Me.unitCalc_Abw_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Abw_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Abw_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Abw_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Abw_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Abw_ST.Location = New System.Drawing.Point(644, 128)
        Me.unitCalc_Abw_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Abw_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Abw_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Abw_ST.Name = "unitCalc_Abw_ST"
        Me.unitCalc_Abw_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Abw_ST.TabIndex = 16
        Me.unitCalc_Abw_ST.Text = "%"
        '
        'bsCalc_GBS_F
        '
        Me.bsCalc_GBS_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_F.EditValue = ""
        Me.bsCalc_GBS_F.Fehlermeldung = Nothing
        Me.bsCalc_GBS_F.HideValueByDisabling = False
        Me.bsCalc_GBS_F.IsError = False
        Me.bsCalc_GBS_F.IsPflichtfeld = False
        Me.bsCalc_GBS_F.IsReadOnly = True
        Me.bsCalc_GBS_F.KillValueByDisabling = True
        Me.bsCalc_GBS_F.Location = New System.Drawing.Point(340, 59)
        Me.bsCalc_GBS_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_F.Name = "bsCalc_GBS_F"
        Me.bsCalc_GBS_F.NullByDisabled = True
        Me.bsCalc_GBS_F.NumericFormat = "n5"
        Me.bsCalc_GBS_F.Precision = 5
        Me.bsCalc_GBS_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.bsCalc_GBS_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_F.Properties.AutoHeight = False
        Me.bsCalc_GBS_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.bsCalc_GBS_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_F.Properties.ReadOnly = True
        Me.bsCalc_GBS_F.Round1000 = False
        Me.bsCalc_GBS_F.ShowErrorMsg = True
        Me.bsCalc_GBS_F.ShowZeroValue = False
        Me.bsCalc_GBS_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_F.TabIndex = 5
        Me.bsCalc_GBS_F.TabStop = False
        '
        'unitCalc_Abw_F
        '
        Me.unitCalc_Abw_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Abw_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Abw_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Abw_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Abw_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Abw_F.Location = New System.Drawing.Point(404, 128)
        Me.unitCalc_Abw_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Abw_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Abw_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Abw_F.Name = "unitCalc_Abw_F"
        Me.unitCalc_Abw_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Abw_F.TabIndex = 12
        Me.unitCalc_Abw_F.Text = "%"
        '
        'unitCalc_GBS_ST
        '
        Me.unitCalc_GBS_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_GBS_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_GBS_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_GBS_ST.Location = New System.Drawing.Point(644, 64)
        Me.unitCalc_GBS_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_ST.Name = "unitCalc_GBS_ST"
        Me.unitCalc_GBS_ST.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_ST.TabIndex = 13
        Me.unitCalc_GBS_ST.Text = "‰"
        '
        'unitCalc_Abw_LW
        '
        Me.unitCalc_Abw_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Abw_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Abw_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Abw_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Abw_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Abw_LW.Location = New System.Drawing.Point(524, 128)
        Me.unitCalc_Abw_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Abw_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Abw_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Abw_LW.Name = "unitCalc_Abw_LW"
        Me.unitCalc_Abw_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Abw_LW.TabIndex = 14
        Me.unitCalc_Abw_LW.Text = "%"
        '
        'bsCalc_GBS_ST
        '
        Me.bsCalc_GBS_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_ST.EditValue = ""
        Me.bsCalc_GBS_ST.Fehlermeldung = Nothing
        Me.bsCalc_GBS_ST.HideValueByDisabling = False
        Me.bsCalc_GBS_ST.IsError = False
        Me.bsCalc_GBS_ST.IsPflichtfeld = False
        Me.bsCalc_GBS_ST.IsReadOnly = True
        Me.bsCalc_GBS_ST.KillValueByDisabling = True
        Me.bsCalc_GBS_ST.Location = New System.Drawing.Point(580, 59)
        Me.bsCalc_GBS_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_ST.Name = "bsCalc_GBS_ST"
        Me.bsCalc_GBS_ST.NullByDisabled = True
        Me.bsCalc_GBS_ST.NumericFormat = "n5"
        Me.bsCalc_GBS_ST.Precision = 5
        Me.bsCalc_GBS_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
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
        Me.bsCalc_GBS_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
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
        Me.bsCalc_GBS_ST.TabIndex = 11
        Me.bsCalc_GBS_ST.TabStop = False
        '
        'unitCalc_GBS_F
        '
        Me.unitCalc_GBS_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_GBS_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_GBS_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_GBS_F.Location = New System.Drawing.Point(404, 64)
        Me.unitCalc_GBS_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_F.Name = "unitCalc_GBS_F"
        Me.unitCalc_GBS_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_F.TabIndex = 7
        Me.unitCalc_GBS_F.Text = "‰"
        '
        'perCalc_Abw_F
        '
        Me.perCalc_Abw_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_F.EditValue = ""
        Me.perCalc_Abw_F.Fehlermeldung = Nothing
        Me.perCalc_Abw_F.HideValueByDisabling = False
        Me.perCalc_Abw_F.IsError = False
        Me.perCalc_Abw_F.IsPflichtfeld = False
        Me.perCalc_Abw_F.IsReadOnly = True
        Me.perCalc_Abw_F.KillValueByDisabling = True
        Me.perCalc_Abw_F.Location = New System.Drawing.Point(340, 123)
        Me.perCalc_Abw_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Abw_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Abw_F.MinValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.perCalc_Abw_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Abw_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Abw_F.Name = "perCalc_Abw_F"
        Me.perCalc_Abw_F.NullByDisabled = True
        Me.perCalc_Abw_F.NumericFormat = "n1"
        Me.perCalc_Abw_F.Precision = 1
        Me.perCalc_Abw_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.perCalc_Abw_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Abw_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_F.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Abw_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Abw_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Abw_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Abw_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_F.Properties.AppearanceFocused.Options.UseFont = True
    End Sub

End Class

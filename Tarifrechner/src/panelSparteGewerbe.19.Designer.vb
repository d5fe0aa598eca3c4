Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        
        'curCalc343_VSU
        '
        Me.curCalc343_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc343_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc343_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc343_VSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc343_VSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc343_VSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc343_VSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc343_VSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc343_VSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc343_VSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc343_VSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc343_VSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc343_VSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc343_VSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc343_VSU.Properties.AutoHeight = False
        Me.curCalc343_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc343_VSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc343_VSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc343_VSU.Properties.EditFormat.FormatString = "c2"
        Me.curCalc343_VSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc343_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc343_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc343_VSU.Properties.ValidateOnEnterKey = True
        Me.curCalc343_VSU.Round1000 = False
        Me.curCalc343_VSU.ShowErrorMsg = True
        Me.curCalc343_VSU.ShowZeroValue = False
        Me.curCalc343_VSU.Size = New System.Drawing.Size(80, 25)
        Me.curCalc343_VSU.TabIndex = 29
        Me.curCalc343_VSU.Tag = "Save"
        '
        'lblCalc343
        '
        Me.lblCalc343.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc343.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc343.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc343.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc343.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCalc343.Location = New System.Drawing.Point(13, 135)
        Me.lblCalc343.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc343.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc343.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc343.Name = "lblCalc343"
        Me.lblCalc343.Size = New System.Drawing.Size(156, 28)
        Me.lblCalc343.TabIndex = 27
        Me.lblCalc343.Text = "Frost-/Bruchschäden an " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Leitungswasser-Anlagen"
        '
        'bsCalc343_LW
        '
        Me.bsCalc343_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc343_LW.EditValue = ""
        Me.bsCalc343_LW.Fehlermeldung = Nothing
        Me.bsCalc343_LW.HideValueByDisabling = False
        Me.bsCalc343_LW.IsError = False
        Me.bsCalc343_LW.IsPflichtfeld = False
        Me.bsCalc343_LW.IsReadOnly = True
        Me.bsCalc343_LW.KillValueByDisabling = True
        Me.bsCalc343_LW.Location = New System.Drawing.Point(603, 130)
        Me.bsCalc343_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc343_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc343_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc343_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc343_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc343_LW.Name = "bsCalc343_LW"
        Me.bsCalc343_LW.NullByDisabled = True
        Me.bsCalc343_LW.NumericFormat = "n2"
        Me.bsCalc343_LW.Precision = 2
        Me.bsCalc343_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc343_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc343_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc343_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc343_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc343_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc343_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc343_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc343_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc343_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc343_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc343_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc343_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc343_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc343_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc343_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc343_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc343_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc343_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc343_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc343_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc343_LW.Properties.AutoHeight = False
        Me.bsCalc343_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc343_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc343_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc343_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc343_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc343_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc343_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc343_LW.Properties.ReadOnly = True
        Me.bsCalc343_LW.Round1000 = False
        Me.bsCalc343_LW.ShowErrorMsg = True
        Me.bsCalc343_LW.ShowZeroValue = False
        Me.bsCalc343_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc343_LW.TabIndex = 31
        Me.bsCalc343_LW.TabStop = False
        '
        'unitCalc343_LW
        '
        Me.unitCalc343_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc343_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc343_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc343_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc343_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc343_LW.Location = New System.Drawing.Point(667, 135)
        Me.unitCalc343_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc343_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc343_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc343_LW.Name = "unitCalc343_LW"
        Me.unitCalc343_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc343_LW.TabIndex = 32
        Me.unitCalc343_LW.Text = "‰"
        '
        'curCalc342_VSU
        '
        Me.curCalc342_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc342_VSU.EditValue = ""
        Me.curCalc342_VSU.Fehlermeldung = Nothing
        Me.curCalc342_VSU.HideValueByDisabling = True
        Me.curCalc342_VSU.IsError = False
        Me.curCalc342_VSU.IsPflichtfeld = False
        Me.curCalc342_VSU.IsReadOnly = False
        Me.curCalc342_VSU.KillValueByDisabling = False
        Me.curCalc342_VSU.Location = New System.Drawing.Point(233, 89)
        Me.curCalc342_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc342_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc342_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc342_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc342_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc342_VSU.Name = "curCalc342_VSU"
        Me.curCalc342_VSU.NullByDisabled = True
        Me.curCalc342_VSU.NumericFormat = "n0"
        Me.curCalc342_VSU.Precision = 0
        Me.curCalc342_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc342_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc342_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc342_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc342_VSU.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc342_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc342_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc342_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc342_VSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc342_VSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc342_VSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc342_VSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc342_VSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc342_VSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc342_VSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc342_VSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc342_VSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc342_VSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc342_VSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc342_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc342_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc342_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc342_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc342_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc342_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc342_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc342_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc342_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc342_VSU.Properties.AutoHeight = False
        Me.curCalc342_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc342_VSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc342_VSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc342_VSU.Properties.EditFormat.FormatString = "c2"
        Me.curCalc342_VSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc342_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc342_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc342_VSU.Properties.ValidateOnEnterKey = True
        Me.curCalc342_VSU.Round1000 = False
        Me.curCalc342_VSU.ShowErrorMsg = True
        Me.curCalc342_VSU.ShowZeroValue = False
        Me.curCalc342_VSU.Size = New System.Drawing.Size(80, 25)
        Me.curCalc342_VSU.TabIndex = 17
        Me.curCalc342_VSU.Tag = "Save"
        '
        'chkCalc343_LW
        '
        Me.chkCalc343_LW.Enabled = False
        Me.chkCalc343_LW.Fehlermeldung = Nothing
        Me.chkCalc343_LW.IsError = False
        Me.chkCalc343_LW.IsPflichtfeld = False
        Me.chkCalc343_LW.KillCheckByDisabling = False
        Me.chkCalc343_LW.Location = New System.Drawing.Point(580, 133)
        Me.chkCalc343_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc343_LW.Name = "chkCalc343_LW"
        Me.chkCalc343_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc343_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc343_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc343_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc343_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc343_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc343_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc343_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc343_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc343_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc343_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc343_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc343_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc343_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc343_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc343_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc343_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc343_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc343_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc343_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc343_LW.Properties.AutoWidth = True
        Me.chkCalc343_LW.Properties.Caption = ""
        Me.chkCalc343_LW.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc343_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc343_LW.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc343_LW.TabIndex = 30
        Me.chkCalc343_LW.Tag = "Save"
        Me.chkCalc343_LW.ToolTip = "Leitungswasser"
        '
        'lblCalc342
        '
        Me.lblCalc342.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc342.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc342.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc342.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc342.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc342.Location = New System.Drawing.Point(13, 94)
        Me.lblCalc342.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc342.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc342.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc342.Name = "lblCalc342"
        Me.lblCalc342.Size = New System.Drawing.Size(173, 28)
        Me.lblCalc342.TabIndex = 15
        Me.lblCalc342.Text = "Eigentum von Gästen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Beherbergungsbetrieben"
        '
        'chkCalc342_ST
        '
        Me.chkCalc342_ST.Enabled = False
        Me.chkCalc342_ST.Fehlermeldung = Nothing
        Me.chkCalc342_ST.IsError = False
        Me.chkCalc342_ST.IsPflichtfeld = False
        Me.chkCalc342_ST.KillCheckByDisabling = False
        Me.chkCalc342_ST.Location = New System.Drawing.Point(700, 92)
        Me.chkCalc342_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc342_ST.Name = "chkCalc342_ST"
        Me.chkCalc342_ST.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc342_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_ST.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc342_ST.Properties.Appearance.Options.UseFont = True
        Me.chkCalc342_ST.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc342_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc342_ST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc342_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc342_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc342_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc342_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc342_ST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc342_ST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc342_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc342_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc342_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_ST.Properties.AutoWidth = True
        Me.chkCalc342_ST.Properties.Caption = ""
        Me.chkCalc342_ST.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc342_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc342_ST.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc342_ST.TabIndex = 24
        Me.chkCalc342_ST.Tag = "Save"
        Me.chkCalc342_ST.ToolTip = "Sturm/Hagel"
        '
        'unitCalc342_ST
        '
        Me.unitCalc342_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc342_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc342_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc342_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc342_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc342_ST.Location = New System.Drawing.Point(788, 94)
        Me.unitCalc342_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc342_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc342_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc342_ST.Name = "unitCalc342_ST"
        Me.unitCalc342_ST.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc342_ST.TabIndex = 26
        Me.unitCalc342_ST.Text = "‰"
        '
        'bsCalc342_ST
        '
        Me.bsCalc342_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc342_ST.EditValue = ""
        Me.bsCalc342_ST.Fehlermeldung = Nothing
        Me.bsCalc342_ST.HideValueByDisabling = False
        Me.bsCalc342_ST.IsError = False
        Me.bsCalc342_ST.IsPflichtfeld = False
        Me.bsCalc342_ST.IsReadOnly = True
        Me.bsCalc342_ST.KillValueByDisabling = True
        Me.bsCalc342_ST.Location = New System.Drawing.Point(724, 89)
        Me.bsCalc342_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc342_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc342_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc342_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc342_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc342_ST.Name = "bsCalc342_ST"
        Me.bsCalc342_ST.NullByDisabled = True
        Me.bsCalc342_ST.NumericFormat = "n2"
        Me.bsCalc342_ST.Precision = 2
        Me.bsCalc342_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc342_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc342_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc342_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc342_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc342_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc342_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc342_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc342_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc342_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc342_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc342_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc342_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc342_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc342_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc342_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc342_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc342_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc342_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc342_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc342_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc342_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc342_ST.Properties.AutoHeight = False
        Me.bsCalc342_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc342_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc342_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc342_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc342_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc342_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc342_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc342_ST.Properties.ReadOnly = True
        Me.bsCalc342_ST.Round1000 = False
        Me.bsCalc342_ST.ShowErrorMsg = True
        Me.bsCalc342_ST.ShowZeroValue = False
        Me.bsCalc342_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc342_ST.TabIndex = 25
        Me.bsCalc342_ST.TabStop = False
        '
        'unitCalc342_LW
        '
        Me.unitCalc342_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc342_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc342_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc342_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc342_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc342_LW.Location = New System.Drawing.Point(667, 94)
        Me.unitCalc342_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc342_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc342_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc342_LW.Name = "unitCalc342_LW"
        Me.unitCalc342_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc342_LW.TabIndex = 23
        Me.unitCalc342_LW.Text = "‰"
        '
        'bsCalc342_LW
        '
        Me.bsCalc342_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc342_LW.EditValue = ""
        Me.bsCalc342_LW.Fehlermeldung = Nothing
        Me.bsCalc342_LW.HideValueByDisabling = False
        Me.bsCalc342_LW.IsError = False
        Me.bsCalc342_LW.IsPflichtfeld = False
        Me.bsCalc342_LW.IsReadOnly = True
        Me.bsCalc342_LW.KillValueByDisabling = True
        Me.bsCalc342_LW.Location = New System.Drawing.Point(603, 89)
        Me.bsCalc342_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc342_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc342_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc342_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc342_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc342_LW.Name = "bsCalc342_LW"
        Me.bsCalc342_LW.NullByDisabled = True
        Me.bsCalc342_LW.NumericFormat = "n2"
        Me.bsCalc342_LW.Precision = 2
        Me.bsCalc342_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc342_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc342_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc342_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc342_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc342_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc342_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc342_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc342_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc342_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc342_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc342_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc342_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc342_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc342_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc342_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc342_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc342_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc342_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc342_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc342_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc342_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc342_LW.Properties.AutoHeight = False
        Me.bsCalc342_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc342_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc342_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc342_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc342_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc342_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc342_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc342_LW.Properties.ReadOnly = True
        Me.bsCalc342_LW.Round1000 = False
        Me.bsCalc342_LW.ShowErrorMsg = True
        Me.bsCalc342_LW.ShowZeroValue = False
        Me.bsCalc342_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc342_LW.TabIndex = 22
        Me.bsCalc342_LW.TabStop = False
        '
        'unitCalc342_F
        '
        Me.unitCalc342_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc342_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc342_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc342_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc342_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc342_F.Location = New System.Drawing.Point(427, 94)
        Me.unitCalc342_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc342_F.LookAndFeel.UseDefaultLookAndFeel = False

    End Sub

End Class

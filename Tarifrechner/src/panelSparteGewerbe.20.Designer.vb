Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        '
        'unitCalc342_F
        '
        Me.unitCalc342_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc342_F.Name = "unitCalc342_F"
        Me.unitCalc342_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc342_F.TabIndex = 20
        Me.unitCalc342_F.Text = "‰"
        '
        'bsCalc342_F
        '
        Me.bsCalc342_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc342_F.EditValue = ""
        Me.bsCalc342_F.Fehlermeldung = Nothing
        Me.bsCalc342_F.HideValueByDisabling = False
        Me.bsCalc342_F.IsError = False
        Me.bsCalc342_F.IsPflichtfeld = False
        Me.bsCalc342_F.IsReadOnly = True
        Me.bsCalc342_F.KillValueByDisabling = True
        Me.bsCalc342_F.Location = New System.Drawing.Point(363, 89)
        Me.bsCalc342_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc342_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc342_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc342_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc342_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc342_F.Name = "bsCalc342_F"
        Me.bsCalc342_F.NullByDisabled = True
        Me.bsCalc342_F.NumericFormat = "n3"
        Me.bsCalc342_F.Precision = 3
        Me.bsCalc342_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc342_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc342_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc342_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc342_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc342_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc342_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc342_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc342_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc342_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc342_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc342_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc342_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc342_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc342_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc342_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc342_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc342_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc342_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc342_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc342_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc342_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc342_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc342_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc342_F.Properties.AutoHeight = False
        Me.bsCalc342_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc342_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc342_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc342_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc342_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc342_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc342_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc342_F.Properties.ReadOnly = True
        Me.bsCalc342_F.Round1000 = False
        Me.bsCalc342_F.ShowErrorMsg = True
        Me.bsCalc342_F.ShowZeroValue = False
        Me.bsCalc342_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc342_F.TabIndex = 19
        Me.bsCalc342_F.TabStop = False
        '
        'chkCalc342_LW
        '
        Me.chkCalc342_LW.Enabled = False
        Me.chkCalc342_LW.Fehlermeldung = Nothing
        Me.chkCalc342_LW.IsError = False
        Me.chkCalc342_LW.IsPflichtfeld = False
        Me.chkCalc342_LW.KillCheckByDisabling = False
        Me.chkCalc342_LW.Location = New System.Drawing.Point(580, 92)
        Me.chkCalc342_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc342_LW.Name = "chkCalc342_LW"
        Me.chkCalc342_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc342_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc342_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc342_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc342_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc342_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc342_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc342_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc342_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc342_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc342_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc342_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc342_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc342_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc342_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_LW.Properties.AutoWidth = True
        Me.chkCalc342_LW.Properties.Caption = ""
        Me.chkCalc342_LW.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc342_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc342_LW.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc342_LW.TabIndex = 21
        Me.chkCalc342_LW.Tag = "Save"
        Me.chkCalc342_LW.ToolTip = "Leitungswasser"
        '
        'chkCalc342_F
        '
        Me.chkCalc342_F.Enabled = False
        Me.chkCalc342_F.Fehlermeldung = Nothing
        Me.chkCalc342_F.IsError = False
        Me.chkCalc342_F.IsPflichtfeld = False
        Me.chkCalc342_F.KillCheckByDisabling = False
        Me.chkCalc342_F.Location = New System.Drawing.Point(340, 92)
        Me.chkCalc342_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc342_F.Name = "chkCalc342_F"
        Me.chkCalc342_F.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc342_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_F.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc342_F.Properties.Appearance.Options.UseFont = True
        Me.chkCalc342_F.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc342_F.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc342_F.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc342_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc342_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc342_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc342_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc342_F.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc342_F.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc342_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc342_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc342_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc342_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc342_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc342_F.Properties.AutoWidth = True
        Me.chkCalc342_F.Properties.Caption = ""
        Me.chkCalc342_F.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc342_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc342_F.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc342_F.TabIndex = 18
        Me.chkCalc342_F.Tag = "Save"
        Me.chkCalc342_F.ToolTip = "Feuer"
        '
        'curCalc341_VSU
        '
        Me.curCalc341_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc341_VSU.EditValue = ""
        Me.curCalc341_VSU.Fehlermeldung = Nothing
        Me.curCalc341_VSU.HideValueByDisabling = True
        Me.curCalc341_VSU.IsError = False
        Me.curCalc341_VSU.IsPflichtfeld = False
        Me.curCalc341_VSU.IsReadOnly = False
        Me.curCalc341_VSU.KillValueByDisabling = False
        Me.curCalc341_VSU.Location = New System.Drawing.Point(233, 57)
        Me.curCalc341_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc341_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc341_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc341_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc341_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc341_VSU.Name = "curCalc341_VSU"
        Me.curCalc341_VSU.NullByDisabled = True
        Me.curCalc341_VSU.NumericFormat = "n0"
        Me.curCalc341_VSU.Precision = 0
        Me.curCalc341_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc341_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc341_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc341_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc341_VSU.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc341_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc341_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc341_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc341_VSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc341_VSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc341_VSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc341_VSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc341_VSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc341_VSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc341_VSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc341_VSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc341_VSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc341_VSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc341_VSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc341_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc341_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc341_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc341_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc341_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc341_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc341_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc341_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc341_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc341_VSU.Properties.AutoHeight = False
        Me.curCalc341_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc341_VSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc341_VSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc341_VSU.Properties.EditFormat.FormatString = "c2"
        Me.curCalc341_VSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc341_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc341_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc341_VSU.Properties.ValidateOnEnterKey = True
        Me.curCalc341_VSU.Round1000 = False
        Me.curCalc341_VSU.ShowErrorMsg = True
        Me.curCalc341_VSU.ShowZeroValue = False
        Me.curCalc341_VSU.Size = New System.Drawing.Size(80, 25)
        Me.curCalc341_VSU.TabIndex = 2
        Me.curCalc341_VSU.Tag = "Save"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl16.Location = New System.Drawing.Point(233, 32)
        Me.LabelControl16.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.LabelControl16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(5, 4, 5, 0)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(24, 14)
        Me.LabelControl16.TabIndex = 1
        Me.LabelControl16.Text = "VSe"
        '
        'unitCalc341_F
        '
        Me.unitCalc341_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc341_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc341_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc341_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc341_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc341_F.Location = New System.Drawing.Point(427, 62)
        Me.unitCalc341_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc341_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc341_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc341_F.Name = "unitCalc341_F"
        Me.unitCalc341_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc341_F.TabIndex = 5
        Me.unitCalc341_F.Text = "‰"
        '
        'lblCalc341
        '
        Me.lblCalc341.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc341.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc341.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc341.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc341.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc341.Location = New System.Drawing.Point(13, 62)
        Me.lblCalc341.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc341.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc341.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc341.Name = "lblCalc341"
        Me.lblCalc341.Size = New System.Drawing.Size(162, 14)
        Me.lblCalc341.TabIndex = 0
        Me.lblCalc341.Text = "Sachen bei Heimarbeitern"
        '
        'unitCalc341_ST
        '
        Me.unitCalc341_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc341_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc341_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc341_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc341_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc341_ST.Location = New System.Drawing.Point(787, 62)
        Me.unitCalc341_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc341_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc341_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc341_ST.Name = "unitCalc341_ST"
        Me.unitCalc341_ST.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc341_ST.TabIndex = 14
        Me.unitCalc341_ST.Text = "‰"
        '
        'bsCalc341_ST
        '
        Me.bsCalc341_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc341_ST.EditValue = ""
        Me.bsCalc341_ST.Fehlermeldung = Nothing
        Me.bsCalc341_ST.HideValueByDisabling = False
        Me.bsCalc341_ST.IsError = False
        Me.bsCalc341_ST.IsPflichtfeld = False
        Me.bsCalc341_ST.IsReadOnly = True
        Me.bsCalc341_ST.KillValueByDisabling = True
        Me.bsCalc341_ST.Location = New System.Drawing.Point(723, 57)
        Me.bsCalc341_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc341_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc341_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc341_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc341_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc341_ST.Name = "bsCalc341_ST"
        Me.bsCalc341_ST.NullByDisabled = True
        Me.bsCalc341_ST.NumericFormat = "n2"
        Me.bsCalc341_ST.Precision = 2
        Me.bsCalc341_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc341_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc341_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc341_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc341_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc341_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc341_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc341_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc341_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc341_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc341_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc341_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc341_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc341_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc341_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc341_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc341_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc341_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc341_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc341_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc341_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc341_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc341_ST.Properties.AutoHeight = False
        Me.bsCalc341_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc341_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc341_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc341_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc341_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc341_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc341_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc341_ST.Properties.ReadOnly = True
        Me.bsCalc341_ST.Round1000 = False
        Me.bsCalc341_ST.ShowErrorMsg = True
        Me.bsCalc341_ST.ShowZeroValue = False
        Me.bsCalc341_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc341_ST.TabIndex = 13
        Me.bsCalc341_ST.TabStop = False
        '
        'unitCalc341_LW
        '
        Me.unitCalc341_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc341_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc341_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc341_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc341_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc341_LW.Location = New System.Drawing.Point(667, 63)
        Me.unitCalc341_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc341_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc341_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc341_LW.Name = "unitCalc341_LW"
        Me.unitCalc341_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc341_LW.TabIndex = 11
        Me.unitCalc341_LW.Text = "‰"
        '
        'bsCalc341_LW
        '
        Me.bsCalc341_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc341_LW.EditValue = ""
        Me.bsCalc341_LW.Fehlermeldung = Nothing
        Me.bsCalc341_LW.HideValueByDisabling = False
        Me.bsCalc341_LW.IsError = False
        Me.bsCalc341_LW.IsPflichtfeld = False
        Me.bsCalc341_LW.IsReadOnly = True
        Me.bsCalc341_LW.KillValueByDisabling = True
        Me.bsCalc341_LW.Location = New System.Drawing.Point(603, 58)
        Me.bsCalc341_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc341_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc341_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc341_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc341_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc341_LW.Name = "bsCalc341_LW"
        Me.bsCalc341_LW.NullByDisabled = True
        Me.bsCalc341_LW.NumericFormat = "n2"
        Me.bsCalc341_LW.Precision = 2
        Me.bsCalc341_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc341_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc341_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc341_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc341_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc341_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc341_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc341_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc341_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc341_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc341_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc341_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc341_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc341_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc341_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc341_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc341_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc341_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc341_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc341_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc341_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc341_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc341_LW.Properties.AutoHeight = False
        Me.bsCalc341_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc341_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc341_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc341_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc341_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc341_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc341_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc341_LW.Properties.ReadOnly = True
        Me.bsCalc341_LW.Round1000 = False
        Me.bsCalc341_LW.ShowErrorMsg = True
        Me.bsCalc341_LW.ShowZeroValue = False
        Me.bsCalc341_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc341_LW.TabIndex = 10
        Me.bsCalc341_LW.TabStop = False
        '
        'chkCalc341_ST
        '
        Me.chkCalc341_ST.Enabled = False
        Me.chkCalc341_ST.Fehlermeldung = Nothing
        Me.chkCalc341_ST.IsError = False
        Me.chkCalc341_ST.IsPflichtfeld = False
        Me.chkCalc341_ST.KillCheckByDisabling = False
        Me.chkCalc341_ST.Location = New System.Drawing.Point(700, 60)
        Me.chkCalc341_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc341_ST.Name = "chkCalc341_ST"
        Me.chkCalc341_ST.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc341_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_ST.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc341_ST.Properties.Appearance.Options.UseFont = True
        Me.chkCalc341_ST.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc341_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc341_ST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc341_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc341_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc341_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc341_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc341_ST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc341_ST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc341_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc341_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc341_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_ST.Properties.AutoWidth = True
        Me.chkCalc341_ST.Properties.Caption = ""
        Me.chkCalc341_ST.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc341_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc341_ST.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc341_ST.TabIndex = 12
        Me.chkCalc341_ST.Tag = "Save"
        Me.chkCalc341_ST.ToolTip = "Sturm/Hagel"
        '
        'unitCalc341_ED
        '
        Me.unitCalc341_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc341_ED.Appearance.ForeColor = System.Drawing.Color.Black

    End Sub
End Class

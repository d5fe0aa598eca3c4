Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeVersicherung))
        '
        'curCalc344_VSU
        '
        Me.curCalc344_VSU.Enabled = False
        Me.curCalc344_VSU.Fehlermeldung = Nothing
        Me.curCalc344_VSU.HideValueByDisabling = True
        Me.curCalc344_VSU.IsError = False
        Me.curCalc344_VSU.IsPflichtfeld = False
        Me.curCalc344_VSU.IsReadOnly = False
        Me.curCalc344_VSU.KillValueByDisabling = False
        Me.curCalc344_VSU.Location = New System.Drawing.Point(200, 132)
        Me.curCalc344_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc344_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc344_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc344_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc344_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc344_VSU.Name = "curCalc344_VSU"
        Me.curCalc344_VSU.NullByDisabled = True
        Me.curCalc344_VSU.NumericFormat = "n0"
        Me.curCalc344_VSU.Precision = 0
        Me.curCalc344_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc344_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc344_VSU.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc344_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc344_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc344_VSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc344_VSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc344_VSU.Properties.AutoHeight = False
        Me.curCalc344_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc344_VSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc344_VSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc344_VSU.Properties.EditFormat.FormatString = "c2"
        Me.curCalc344_VSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc344_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc344_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc344_VSU.Properties.ValidateOnEnterKey = True
        Me.curCalc344_VSU.Round1000 = False
        Me.curCalc344_VSU.ShowErrorMsg = True
        Me.curCalc344_VSU.ShowZeroValue = False
        Me.curCalc344_VSU.Size = New System.Drawing.Size(100, 25)
        Me.curCalc344_VSU.TabIndex = 10
        Me.curCalc344_VSU.Tag = "Save"
        '
        'lblCalc344
        '
        Me.lblCalc344.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc344.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc344.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc344.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc344.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc344.Location = New System.Drawing.Point(13, 99)
        Me.lblCalc344.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc344.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc344.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc344.Name = "lblCalc344"
        Me.lblCalc344.Size = New System.Drawing.Size(289, 28)
        Me.lblCalc344.TabIndex = 7
        Me.lblCalc344.Text = "Frost- und Bruchschäden an Ableitungsrohren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "außerhalb des Versicherungsgrundstück"
        '
        'lblCalc343_VSU
        '
        Me.lblCalc343_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc343_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc343_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc343_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc343_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc343_VSU.Location = New System.Drawing.Point(166, 65)
        Me.lblCalc343_VSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc343_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc343_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc343_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 0)
        Me.lblCalc343_VSU.Name = "lblCalc343_VSU"
        Me.lblCalc343_VSU.Size = New System.Drawing.Size(24, 14)
        Me.lblCalc343_VSU.TabIndex = 2
        Me.lblCalc343_VSU.Text = "VSe"
        '
        'unitCalc344_LW
        '
        Me.unitCalc344_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc344_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc344_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc344_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc344_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc344_LW.Location = New System.Drawing.Point(524, 137)
        Me.unitCalc344_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc344_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc344_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc344_LW.Name = "unitCalc344_LW"
        Me.unitCalc344_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc344_LW.TabIndex = 13
        Me.unitCalc344_LW.Text = "‰"
        '
        'bsCalc344_LW
        '
        Me.bsCalc344_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc344_LW.EditValue = ""
        Me.bsCalc344_LW.Fehlermeldung = Nothing
        Me.bsCalc344_LW.HideValueByDisabling = False
        Me.bsCalc344_LW.IsError = False
        Me.bsCalc344_LW.IsPflichtfeld = False
        Me.bsCalc344_LW.IsReadOnly = True
        Me.bsCalc344_LW.KillValueByDisabling = True
        Me.bsCalc344_LW.Location = New System.Drawing.Point(460, 132)
        Me.bsCalc344_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc344_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc344_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc344_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc344_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc344_LW.Name = "bsCalc344_LW"
        Me.bsCalc344_LW.NullByDisabled = True
        Me.bsCalc344_LW.NumericFormat = "n0"
        Me.bsCalc344_LW.Precision = 0
        Me.bsCalc344_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc344_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc344_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc344_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc344_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc344_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc344_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc344_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc344_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc344_LW.Properties.AutoHeight = False
        Me.bsCalc344_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc344_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc344_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc344_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc344_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc344_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc344_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc344_LW.Properties.ReadOnly = True
        Me.bsCalc344_LW.Round1000 = False
        Me.bsCalc344_LW.ShowErrorMsg = True
        Me.bsCalc344_LW.ShowZeroValue = False
        Me.bsCalc344_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc344_LW.TabIndex = 12
        Me.bsCalc344_LW.TabStop = False
        '
        'chkCalc344_LW
        '
        Me.chkCalc344_LW.Enabled = False
        Me.chkCalc344_LW.Fehlermeldung = Nothing
        Me.chkCalc344_LW.IsError = False
        Me.chkCalc344_LW.IsPflichtfeld = False
        Me.chkCalc344_LW.KillCheckByDisabling = False
        Me.chkCalc344_LW.Location = New System.Drawing.Point(460, 97)
        Me.chkCalc344_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc344_LW.Name = "chkCalc344_LW"
        Me.chkCalc344_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc344_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc344_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc344_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc344_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.Caption = "LW"
        Me.chkCalc344_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc344_LW.Size = New System.Drawing.Size(63, 19)
        Me.chkCalc344_LW.TabIndex = 8
        Me.chkCalc344_LW.Tag = "Save"
        Me.chkCalc344_LW.ToolTip = "Leitungswasser"
        Me.chkCalc344_LW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'curCalc343_VSU
        '
        Me.curCalc343_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc343_VSU.EditValue = ""
        Me.curCalc343_VSU.Enabled = False
        Me.curCalc343_VSU.Fehlermeldung = Nothing
        Me.curCalc343_VSU.HideValueByDisabling = True
        Me.curCalc343_VSU.IsError = False
        Me.curCalc343_VSU.IsPflichtfeld = False
        Me.curCalc343_VSU.IsReadOnly = False
        Me.curCalc343_VSU.KillValueByDisabling = False
        Me.curCalc343_VSU.Location = New System.Drawing.Point(200, 60)
        Me.curCalc343_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc343_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc343_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc343_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc343_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc343_VSU.Name = "curCalc343_VSU"
        Me.curCalc343_VSU.NullByDisabled = True
        Me.curCalc343_VSU.NumericFormat = "n0"
        Me.curCalc343_VSU.Precision = 0
        Me.curCalc343_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc343_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc343_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc343_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc343_VSU.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc343_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc343_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc343_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.curCalc343_VSU.Size = New System.Drawing.Size(100, 25)
        Me.curCalc343_VSU.TabIndex = 3
        Me.curCalc343_VSU.Tag = "Save"
        '
        'lblCalc343
        '
        Me.lblCalc343.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc343.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc343.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc343.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc343.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc343.Location = New System.Drawing.Point(13, 27)
        Me.lblCalc343.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc343.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc343.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc343.Name = "lblCalc343"
        Me.lblCalc343.Size = New System.Drawing.Size(289, 28)
        Me.lblCalc343.TabIndex = 0
        Me.lblCalc343.Text = "Frost- und Bruchschäden an Ableitungsrohren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "auf dem Versicherungsgrundstück" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        Me.bsCalc343_LW.Location = New System.Drawing.Point(460, 60)
        Me.bsCalc343_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc343_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc343_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc343_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc343_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc343_LW.Name = "bsCalc343_LW"
        Me.bsCalc343_LW.NullByDisabled = True
        Me.bsCalc343_LW.NumericFormat = "n0"
        Me.bsCalc343_LW.Precision = 0
        Me.bsCalc343_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc343_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc343_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc343_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc343_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc343_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc343_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc343_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc343_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc343_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.bsCalc343_LW.TabIndex = 5
        Me.bsCalc343_LW.TabStop = False
        '
        'unitCalc343_LW
        '
        Me.unitCalc343_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc343_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc343_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc343_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc343_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc343_LW.Location = New System.Drawing.Point(524, 65)
        Me.unitCalc343_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc343_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc343_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc343_LW.Name = "unitCalc343_LW"
        Me.unitCalc343_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc343_LW.TabIndex = 6
        Me.unitCalc343_LW.Text = "‰"
        '
        'chkCalc343_LW
        '
        Me.chkCalc343_LW.Enabled = False
        Me.chkCalc343_LW.Fehlermeldung = Nothing
        Me.chkCalc343_LW.IsError = False
        Me.chkCalc343_LW.IsPflichtfeld = False
        Me.chkCalc343_LW.KillCheckByDisabling = False
        Me.chkCalc343_LW.Location = New System.Drawing.Point(460, 25)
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
        Me.chkCalc343_LW.Properties.Caption = "LW"
        Me.chkCalc343_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc343_LW.Size = New System.Drawing.Size(63, 19)
        Me.chkCalc343_LW.TabIndex = 1
        Me.chkCalc343_LW.Tag = "Save"
        Me.chkCalc343_LW.ToolTip = "Leitungswasser"
        Me.chkCalc343_LW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'grp06Selbstbehalt
        '
        Me.grp06Selbstbehalt.AktivesPanel = False
        Me.grp06Selbstbehalt.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp06Selbstbehalt.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp06Selbstbehalt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp06Selbstbehalt.Appearance.Options.UseBackColor = True
        Me.grp06Selbstbehalt.Appearance.Options.UseBorderColor = True
        Me.grp06Selbstbehalt.Appearance.Options.UseFont = True
        Me.grp06Selbstbehalt.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp06Selbstbehalt.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp06Selbstbehalt.AppearanceCaption.Options.UseFont = True
        Me.grp06Selbstbehalt.AppearanceCaption.Options.UseForeColor = True
        Me.grp06Selbstbehalt.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp06Selbstbehalt.Controls.Add(Me.info06Selbstbehalt)
        Me.grp06Selbstbehalt.Controls.Add(Me.lblCalcSBRabatt)
        Me.grp06Selbstbehalt.Controls.Add(Me.cmbCalcSB_ST)
        Me.grp06Selbstbehalt.Controls.Add(Me.cmbCalcSB_LW)
        Me.grp06Selbstbehalt.Controls.Add(Me.unitCalcSB_ST)
        Me.grp06Selbstbehalt.Controls.Add(Me.perCalcSB_ST)
        Me.grp06Selbstbehalt.Controls.Add(Me.unitCalcSB_LW)
        Me.grp06Selbstbehalt.Controls.Add(Me.perCalcSB_LW)
        Me.grp06Selbstbehalt.Controls.Add(Me.lblCalcSelbstbehalt)
        Me.grp06Selbstbehalt.Controls.Add(Me.lblCalcSB_ST)
        Me.grp06Selbstbehalt.Controls.Add(Me.lblCalcSB_LW)
        Me.grp06Selbstbehalt.FireScrollEventOnMouseWheel = True
        Me.grp06Selbstbehalt.Label = "Selbstbehaltvarianten (gemäß Ziffer 4.3)"
        Me.grp06Selbstbehalt.Location = New System.Drawing.Point(0, 1552)
        Me.grp06Selbstbehalt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp06Selbstbehalt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp06Selbstbehalt.Margin = New System.Windows.Forms.Padding(5)
        Me.grp06Selbstbehalt.Name = "grp06Selbstbehalt"
        Me.grp06Selbstbehalt.Padding = New System.Windows.Forms.Padding(5)
        Me.grp06Selbstbehalt.Size = New System.Drawing.Size(910, 119)
        Me.grp06Selbstbehalt.TabIndex = 6
        Me.grp06Selbstbehalt.UseDisabledStatePainter = False
        '
        'info06Selbstbehalt
        '
        Me.info06Selbstbehalt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info06Selbstbehalt.Image = CType(resources.GetObject("info06Selbstbehalt.Image"), System.Drawing.Image)
        Me.info06Selbstbehalt.Location = New System.Drawing.Point(885, 25)
        Me.info06Selbstbehalt.Margin = New System.Windows.Forms.Padding(0)
        Me.info06Selbstbehalt.Name = "info06Selbstbehalt"
        Me.info06Selbstbehalt.Size = New System.Drawing.Size(14, 14)
        Me.info06Selbstbehalt.TabIndex = 461
        Me.info06Selbstbehalt.TabStop = False
        '
        'lblCalcSBRabatt
        '
        Me.lblCalcSBRabatt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSBRabatt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSBRabatt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSBRabatt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalcSBRabatt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalcSBRabatt.Location = New System.Drawing.Point(12, 87)
        Me.lblCalcSBRabatt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSBRabatt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSBRabatt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSBRabatt.Name = "lblCalcSBRabatt"
        Me.lblCalcSBRabatt.Size = New System.Drawing.Size(126, 14)
        Me.lblCalcSBRabatt.TabIndex = 5
        Me.lblCalcSBRabatt.Text = "Selbstbehalt-Rabatt"
        '
        'cmbCalcSB_ST
        '
        Me.cmbCalcSB_ST.EditValue = "kein"
        Me.cmbCalcSB_ST.Enabled = False
        Me.cmbCalcSB_ST.Fehlermeldung = Nothing
        Me.cmbCalcSB_ST.IsError = False
        Me.cmbCalcSB_ST.IsPflichtfeld = False
        Me.cmbCalcSB_ST.IsReadOnly = False
        Me.cmbCalcSB_ST.Location = New System.Drawing.Point(580, 47)
    End Sub
End Class

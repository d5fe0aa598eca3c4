Partial Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart5()
        '
        'curErhoehungSonnenkollektoren
        '
        Me.curErhoehungSonnenkollektoren.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehungSonnenkollektoren.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curErhoehungSonnenkollektoren.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curErhoehungSonnenkollektoren.Name = "curErhoehungSonnenkollektoren"
        Me.curErhoehungSonnenkollektoren.NullByDisabled = True
        Me.curErhoehungSonnenkollektoren.NumericFormat = "n0"
        Me.curErhoehungSonnenkollektoren.Precision = 0
        Me.curErhoehungSonnenkollektoren.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.Options.UseFont = True
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.Options.UseForeColor = True
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.Options.UseTextOptions = True
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceFocused.Options.UseFont = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehungSonnenkollektoren.Properties.AutoHeight = False
        Me.curErhoehungSonnenkollektoren.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curErhoehungSonnenkollektoren.Properties.DisplayFormat.FormatString = "c2"
        Me.curErhoehungSonnenkollektoren.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehungSonnenkollektoren.Properties.EditFormat.FormatString = "c2"
        Me.curErhoehungSonnenkollektoren.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehungSonnenkollektoren.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curErhoehungSonnenkollektoren.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curErhoehungSonnenkollektoren.Round1000 = False
        Me.curErhoehungSonnenkollektoren.ShowErrorMsg = True
        Me.curErhoehungSonnenkollektoren.ShowZeroValue = False
        Me.curErhoehungSonnenkollektoren.Size = New System.Drawing.Size(80, 25)
        Me.curErhoehungSonnenkollektoren.TabIndex = 3
        Me.curErhoehungSonnenkollektoren.Tag = "Save"
        '
        'bsEinschlussSonnenkollektoren
        '
        Me.bsEinschlussSonnenkollektoren.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschlussSonnenkollektoren.EditValue = ""
        Me.bsEinschlussSonnenkollektoren.Fehlermeldung = Nothing
        Me.bsEinschlussSonnenkollektoren.HideValueByDisabling = False
        Me.bsEinschlussSonnenkollektoren.IsError = False
        Me.bsEinschlussSonnenkollektoren.IsPflichtfeld = False
        Me.bsEinschlussSonnenkollektoren.IsReadOnly = True
        Me.bsEinschlussSonnenkollektoren.KillValueByDisabling = True
        Me.bsEinschlussSonnenkollektoren.Location = New System.Drawing.Point(690, 57)
        Me.bsEinschlussSonnenkollektoren.Margin = New System.Windows.Forms.Padding(4)
        Me.bsEinschlussSonnenkollektoren.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsEinschlussSonnenkollektoren.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschlussSonnenkollektoren.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsEinschlussSonnenkollektoren.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsEinschlussSonnenkollektoren.Name = "bsEinschlussSonnenkollektoren"
        Me.bsEinschlussSonnenkollektoren.NullByDisabled = True
        Me.bsEinschlussSonnenkollektoren.NumericFormat = "n2"
        Me.bsEinschlussSonnenkollektoren.Precision = 2
        Me.bsEinschlussSonnenkollektoren.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.Options.UseBackColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.Options.UseFont = True
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.Options.UseForeColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.Options.UseTextOptions = True
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschlussSonnenkollektoren.Properties.AutoHeight = False
        Me.bsEinschlussSonnenkollektoren.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsEinschlussSonnenkollektoren.Properties.DisplayFormat.FormatString = "c2"
        Me.bsEinschlussSonnenkollektoren.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschlussSonnenkollektoren.Properties.EditFormat.FormatString = "c2"
        Me.bsEinschlussSonnenkollektoren.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschlussSonnenkollektoren.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsEinschlussSonnenkollektoren.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsEinschlussSonnenkollektoren.Properties.ReadOnly = True
        Me.bsEinschlussSonnenkollektoren.Round1000 = False
        Me.bsEinschlussSonnenkollektoren.ShowErrorMsg = True
        Me.bsEinschlussSonnenkollektoren.ShowZeroValue = False
        Me.bsEinschlussSonnenkollektoren.Size = New System.Drawing.Size(80, 25)
        Me.bsEinschlussSonnenkollektoren.TabIndex = 5
        Me.bsEinschlussSonnenkollektoren.TabStop = False
        '
        'chkGlasSonnenkollektoren
        '
        Me.chkGlasSonnenkollektoren.Fehlermeldung = Nothing
        Me.chkGlasSonnenkollektoren.IsError = False
        Me.chkGlasSonnenkollektoren.IsPflichtfeld = False
        Me.chkGlasSonnenkollektoren.KillCheckByDisabling = False
        Me.chkGlasSonnenkollektoren.Location = New System.Drawing.Point(7, 60)
        Me.chkGlasSonnenkollektoren.Margin = New System.Windows.Forms.Padding(4)
        Me.chkGlasSonnenkollektoren.Name = "chkGlasSonnenkollektoren"
        Me.chkGlasSonnenkollektoren.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkGlasSonnenkollektoren.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasSonnenkollektoren.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGlasSonnenkollektoren.Properties.Appearance.Options.UseBackColor = True
        Me.chkGlasSonnenkollektoren.Properties.Appearance.Options.UseFont = True
        Me.chkGlasSonnenkollektoren.Properties.Appearance.Options.UseForeColor = True
        Me.chkGlasSonnenkollektoren.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGlasSonnenkollektoren.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasSonnenkollektoren.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasSonnenkollektoren.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkGlasSonnenkollektoren.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkGlasSonnenkollektoren.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkGlasSonnenkollektoren.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkGlasSonnenkollektoren.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasSonnenkollektoren.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasSonnenkollektoren.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkGlasSonnenkollektoren.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkGlasSonnenkollektoren.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkGlasSonnenkollektoren.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkGlasSonnenkollektoren.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasSonnenkollektoren.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasSonnenkollektoren.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkGlasSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkGlasSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkGlasSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkGlasSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasSonnenkollektoren.Properties.AutoWidth = True
        Me.chkGlasSonnenkollektoren.Properties.Caption = "Entschädigung für Abdeckung der Sonnenkollektoren"
        Me.chkGlasSonnenkollektoren.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkGlasSonnenkollektoren.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGlasSonnenkollektoren.Size = New System.Drawing.Size(357, 19)
        Me.chkGlasSonnenkollektoren.TabIndex = 0
        Me.chkGlasSonnenkollektoren.Tag = "Save"
        '
        'lblGlasIV
        '
        Me.lblGlasIV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasIV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasIV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasIV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasIV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGlasIV.Location = New System.Drawing.Point(44, 238)
        Me.lblGlasIV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasIV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasIV.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasIV.Name = "lblGlasIV"
        Me.lblGlasIV.Size = New System.Drawing.Size(387, 16)
        Me.lblGlasIV.TabIndex = 32
        Me.lblGlasIV.Text = "Außen- und/oder Innenverglasung über 10 qm Scheibeneinzelgröße"
        '
        'lblGlasI
        '
        Me.lblGlasI.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasI.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasI.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasI.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasI.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGlasI.Location = New System.Drawing.Point(44, 62)
        Me.lblGlasI.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasI.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasI.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasI.Name = "lblGlasI"
        Me.lblGlasI.Size = New System.Drawing.Size(377, 16)
        Me.lblGlasI.TabIndex = 1
        Me.lblGlasI.Text = "Außen- und/oder Innenverglasung bis 10 qm Scheibeneinzelgröße"
        '
        'lblZwischensumme2
        '
        Me.lblZwischensumme2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblZwischensumme2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZwischensumme2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZwischensumme2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblZwischensumme2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblZwischensumme2.Location = New System.Drawing.Point(12, 317)
        Me.lblZwischensumme2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZwischensumme2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZwischensumme2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblZwischensumme2.Name = "lblZwischensumme2"
        Me.lblZwischensumme2.Size = New System.Drawing.Size(104, 14)
        Me.lblZwischensumme2.TabIndex = 25
        Me.lblZwischensumme2.Text = "Zwischensumme"
        Me.lblZwischensumme2.Visible = False
        '
        'curZwischensumme2
        '
        Me.curZwischensumme2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme2.EditValue = ""
        Me.curZwischensumme2.Fehlermeldung = Nothing
        Me.curZwischensumme2.HideValueByDisabling = False
        Me.curZwischensumme2.IsError = False
        Me.curZwischensumme2.IsPflichtfeld = False
        Me.curZwischensumme2.IsReadOnly = True
        Me.curZwischensumme2.KillValueByDisabling = True
        Me.curZwischensumme2.Location = New System.Drawing.Point(245, 312)
        Me.curZwischensumme2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curZwischensumme2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curZwischensumme2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curZwischensumme2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curZwischensumme2.Name = "curZwischensumme2"
        Me.curZwischensumme2.NullByDisabled = True
        Me.curZwischensumme2.NumericFormat = "n2"
        Me.curZwischensumme2.Precision = 2
        Me.curZwischensumme2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curZwischensumme2.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curZwischensumme2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.Appearance.Options.UseBackColor = True
        Me.curZwischensumme2.Properties.Appearance.Options.UseFont = True
        Me.curZwischensumme2.Properties.Appearance.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.Appearance.Options.UseTextOptions = True
        Me.curZwischensumme2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curZwischensumme2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme2.Properties.AutoHeight = False
        Me.curZwischensumme2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curZwischensumme2.Properties.DisplayFormat.FormatString = "c2"
        Me.curZwischensumme2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curZwischensumme2.Properties.EditFormat.FormatString = "c2"
        Me.curZwischensumme2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curZwischensumme2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curZwischensumme2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curZwischensumme2.Properties.ReadOnly = True
        Me.curZwischensumme2.Round1000 = False
        Me.curZwischensumme2.ShowErrorMsg = True
        Me.curZwischensumme2.ShowZeroValue = False
        Me.curZwischensumme2.Size = New System.Drawing.Size(120, 25)
        Me.curZwischensumme2.TabIndex = 26
        Me.curZwischensumme2.TabStop = False
        Me.curZwischensumme2.Visible = False
        '
        'lblBruttobeitrag
        '
        Me.lblBruttobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBruttobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttobeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttobeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBruttobeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBruttobeitrag.Location = New System.Drawing.Point(565, 169)
        Me.lblBruttobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttobeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBruttobeitrag.Name = "lblBruttobeitrag"
        Me.lblBruttobeitrag.Size = New System.Drawing.Size(131, 14)
        Me.lblBruttobeitrag.TabIndex = 36
        Me.lblBruttobeitrag.Text = "Jahresbruttobeitrag"
        '
        'lblNettobeitrag
        '
        Me.lblNettobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblNettobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblNettobeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblNettobeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNettobeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNettobeitrag.Location = New System.Drawing.Point(565, 136)
        Me.lblNettobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblNettobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblNettobeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblNettobeitrag.Name = "lblNettobeitrag"
        Me.lblNettobeitrag.Size = New System.Drawing.Size(120, 14)
        Me.lblNettobeitrag.TabIndex = 33
        Me.lblNettobeitrag.Text = "Jahresnettobeitrag"
        '
        'unitDauernachlass
        '
        Me.unitDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitDauernachlass.Location = New System.Drawing.Point(354, 169)
        Me.unitDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitDauernachlass.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitDauernachlass.Name = "unitDauernachlass"
        Me.unitDauernachlass.Size = New System.Drawing.Size(13, 14)
        Me.unitDauernachlass.TabIndex = 30
        Me.unitDauernachlass.Text = "%"
        '
        'perDauernachlass
        '
        Me.perDauernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perDauernachlass.EditValue = ""
        Me.perDauernachlass.Fehlermeldung = Nothing
        Me.perDauernachlass.HideValueByDisabling = False
        Me.perDauernachlass.IsError = False
        Me.perDauernachlass.IsPflichtfeld = False
        Me.perDauernachlass.IsReadOnly = True
        Me.perDauernachlass.KillValueByDisabling = True
        Me.perDauernachlass.Location = New System.Drawing.Point(300, 164)
        Me.perDauernachlass.Margin = New System.Windows.Forms.Padding(16, 4, 4, 4)
        Me.perDauernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perDauernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perDauernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perDauernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perDauernachlass.Name = "perDauernachlass"
        Me.perDauernachlass.NullByDisabled = True
        Me.perDauernachlass.NumericFormat = "n0"
        Me.perDauernachlass.Precision = 0
        Me.perDauernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perDauernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perDauernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.perDauernachlass.Properties.Appearance.Options.UseFont = True
        Me.perDauernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perDauernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perDauernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perDauernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perDauernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perDauernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perDauernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perDauernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perDauernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perDauernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perDauernachlass.Properties.AutoHeight = False
        Me.perDauernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perDauernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perDauernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perDauernachlass.Properties.ReadOnly = True
        Me.perDauernachlass.Round1000 = False
        Me.perDauernachlass.ShowErrorMsg = True
        Me.perDauernachlass.ShowZeroValue = False
        Me.perDauernachlass.Size = New System.Drawing.Size(50, 25)
        Me.perDauernachlass.TabIndex = 29
        Me.perDauernachlass.TabStop = False
        '
        'lblDauernachlass
        '
        Me.lblDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDauernachlass.Location = New System.Drawing.Point(12, 169)
        Me.lblDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDauernachlass.Margin = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.lblDauernachlass.Name = "lblDauernachlass"
        Me.lblDauernachlass.Size = New System.Drawing.Size(93, 14)
        Me.lblDauernachlass.TabIndex = 28
        Me.lblDauernachlass.Text = "Dauernachlass"
        '
        'curBruttobeitrag
        '
        Me.curBruttobeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttobeitrag.EditValue = ""
        Me.curBruttobeitrag.Fehlermeldung = Nothing
        Me.curBruttobeitrag.HideValueByDisabling = False
        Me.curBruttobeitrag.IsError = False
        Me.curBruttobeitrag.IsPflichtfeld = False
        Me.curBruttobeitrag.IsReadOnly = True
        Me.curBruttobeitrag.KillValueByDisabling = True
        Me.curBruttobeitrag.Location = New System.Drawing.Point(815, 164)
        Me.curBruttobeitrag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curBruttobeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttobeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttobeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttobeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttobeitrag.Name = "curBruttobeitrag"
        Me.curBruttobeitrag.NullByDisabled = True
        Me.curBruttobeitrag.NumericFormat = "n2"
        Me.curBruttobeitrag.Precision = 2
        Me.curBruttobeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttobeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBruttobeitrag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.2!, System.Drawing.FontStyle.Bold)
        Me.curBruttobeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curBruttobeitrag.Properties.Appearance.Options.UseFont = True
        Me.curBruttobeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttobeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttobeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBruttobeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttobeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBruttobeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttobeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttobeitrag.Properties.AutoHeight = False
        Me.curBruttobeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBruttobeitrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curBruttobeitrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBruttobeitrag.Properties.EditFormat.FormatString = "c2"
        Me.curBruttobeitrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBruttobeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttobeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttobeitrag.Properties.ReadOnly = True
        Me.curBruttobeitrag.Round1000 = False
        Me.curBruttobeitrag.ShowErrorMsg = True
        Me.curBruttobeitrag.ShowZeroValue = False
        Me.curBruttobeitrag.Size = New System.Drawing.Size(90, 25)
        Me.curBruttobeitrag.TabIndex = 37
        Me.curBruttobeitrag.TabStop = False
        '
        'curNettobeitrag
        '
        Me.curNettobeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNettobeitrag.EditValue = ""
        Me.curNettobeitrag.Fehlermeldung = Nothing
        Me.curNettobeitrag.HideValueByDisabling = False
        Me.curNettobeitrag.IsError = False
        Me.curNettobeitrag.IsPflichtfeld = False
        Me.curNettobeitrag.IsReadOnly = True
        Me.curNettobeitrag.KillValueByDisabling = True
        Me.curNettobeitrag.Location = New System.Drawing.Point(815, 131)
        Me.curNettobeitrag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curNettobeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curNettobeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNettobeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNettobeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curNettobeitrag.Name = "curNettobeitrag"
        Me.curNettobeitrag.NullByDisabled = True
        Me.curNettobeitrag.NumericFormat = "n2"
    End Sub

End Class

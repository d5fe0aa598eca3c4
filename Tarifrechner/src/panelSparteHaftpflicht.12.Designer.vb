Partial Class panelSparteHaftpflicht
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        Me.curBeitrag4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitrag4.Properties.ReadOnly = True
        Me.curBeitrag4.Round1000 = False
        Me.curBeitrag4.ShowErrorMsg = True
        Me.curBeitrag4.ShowZeroValue = False
        Me.curBeitrag4.Size = New System.Drawing.Size(90, 25)
        Me.curBeitrag4.TabIndex = 38
        Me.curBeitrag4.TabStop = False
        '
        'curBeitrag5
        '
        Me.curBeitrag5.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag5.EditValue = ""
        Me.curBeitrag5.Fehlermeldung = Nothing
        Me.curBeitrag5.HideValueByDisabling = False
        Me.curBeitrag5.IsError = False
        Me.curBeitrag5.IsPflichtfeld = False
        Me.curBeitrag5.IsReadOnly = True
        Me.curBeitrag5.KillValueByDisabling = True
        Me.curBeitrag5.Location = New System.Drawing.Point(814, 247)
        Me.curBeitrag5.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitrag5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitrag5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag5.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitrag5.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitrag5.Name = "curBeitrag5"
        Me.curBeitrag5.NullByDisabled = True
        Me.curBeitrag5.NumericFormat = "n2"
        Me.curBeitrag5.Precision = 2
        Me.curBeitrag5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitrag5.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBeitrag5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitrag5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag5.Properties.Appearance.Options.UseBackColor = True
        Me.curBeitrag5.Properties.Appearance.Options.UseFont = True
        Me.curBeitrag5.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitrag5.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitrag5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitrag5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitrag5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitrag5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitrag5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitrag5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitrag5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitrag5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitrag5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitrag5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag5.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitrag5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitrag5.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitrag5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitrag5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag5.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitrag5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitrag5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitrag5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitrag5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitrag5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitrag5.Properties.AutoHeight = False
        Me.curBeitrag5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitrag5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitrag5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitrag5.Properties.ReadOnly = True
        Me.curBeitrag5.Round1000 = False
        Me.curBeitrag5.ShowErrorMsg = True
        Me.curBeitrag5.ShowZeroValue = False
        Me.curBeitrag5.Size = New System.Drawing.Size(90, 25)
        Me.curBeitrag5.TabIndex = 48
        Me.curBeitrag5.TabStop = False
        '
        'lblBeitrag
        '
        Me.lblBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBeitrag.Location = New System.Drawing.Point(814, 131)
        Me.lblBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitrag.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBeitrag.Name = "lblBeitrag"
        Me.lblBeitrag.Size = New System.Drawing.Size(45, 14)
        Me.lblBeitrag.TabIndex = 17
        Me.lblBeitrag.Text = "Beitrag"
        '
        'lblWagnis5
        '
        Me.lblWagnis5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblWagnis5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblWagnis5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblWagnis5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblWagnis5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblWagnis5.Location = New System.Drawing.Point(11, 252)
        Me.lblWagnis5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblWagnis5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblWagnis5.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblWagnis5.Name = "lblWagnis5"
        Me.lblWagnis5.Size = New System.Drawing.Size(313, 14)
        Me.lblWagnis5.TabIndex = 40
        Me.lblWagnis5.Text = "sonstiges Wagnis"
        '
        'unitHaft1
        '
        Me.unitHaft1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitHaft1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitHaft1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitHaft1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitHaft1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitHaft1.Location = New System.Drawing.Point(633, 156)
        Me.unitHaft1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitHaft1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitHaft1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.unitHaft1.Name = "unitHaft1"
        Me.unitHaft1.Size = New System.Drawing.Size(19, 17)
        Me.unitHaft1.TabIndex = 13
        Me.unitHaft1.Text = "‰"
        '
        'unitHaft4
        '
        Me.unitHaft4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitHaft4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitHaft4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitHaft4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitHaft4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitHaft4.Location = New System.Drawing.Point(633, 220)
        Me.unitHaft4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitHaft4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitHaft4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.unitHaft4.Name = "unitHaft4"
        Me.unitHaft4.Size = New System.Drawing.Size(19, 17)
        Me.unitHaft4.TabIndex = 35
        Me.unitHaft4.Text = "‰"
        '
        'unitHaft5
        '
        Me.unitHaft5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitHaft5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitHaft5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitHaft5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitHaft5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitHaft5.Location = New System.Drawing.Point(633, 252)
        Me.unitHaft5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitHaft5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitHaft5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.unitHaft5.Name = "unitHaft5"
        Me.unitHaft5.Size = New System.Drawing.Size(19, 17)
        Me.unitHaft5.TabIndex = 45
        Me.unitHaft5.Text = "‰"
        '
        'lblHinweisHaftBüro
        '
        Me.lblHinweisHaftBüro.Appearance.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblHinweisHaftBüro.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblHinweisHaftBüro.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHinweisHaftBüro.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblHinweisHaftBüro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblHinweisHaftBüro.Location = New System.Drawing.Point(11, 221)
        Me.lblHinweisHaftBüro.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHinweisHaftBüro.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHinweisHaftBüro.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblHinweisHaftBüro.Name = "lblHinweisHaftBüro"
        Me.lblHinweisHaftBüro.Size = New System.Drawing.Size(260, 12)
        Me.lblHinweisHaftBüro.TabIndex = 50
        Me.lblHinweisHaftBüro.Text = "*) ohne LGS für Büro-, Verkaufs- und Lagerpersonal"
        '
        'lblHinweisMBLGS
        '
        Me.lblHinweisMBLGS.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblHinweisMBLGS.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblHinweisMBLGS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHinweisMBLGS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblHinweisMBLGS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblHinweisMBLGS.Location = New System.Drawing.Point(344, 219)
        Me.lblHinweisMBLGS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHinweisMBLGS.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHinweisMBLGS.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblHinweisMBLGS.Name = "lblHinweisMBLGS"
        Me.lblHinweisMBLGS.Size = New System.Drawing.Size(589, 14)
        Me.lblHinweisMBLGS.TabIndex = 54
        Me.lblHinweisMBLGS.Text = "Beitrag für sonstiges Personal ist durch Mindestbeitrag für Lohn und Gehalt abgede" & _
            "ckt."
        Me.lblHinweisMBLGS.Visible = False
        '
        'optHaftpflichtVSU
        '
        Me.optHaftpflichtVSU.Location = New System.Drawing.Point(0, 0)
        Me.optHaftpflichtVSU.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optHaftpflichtVSU.Name = "optHaftpflichtVSU"
        Me.optHaftpflichtVSU.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optHaftpflichtVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optHaftpflichtVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optHaftpflichtVSU.Properties.Appearance.Options.UseBackColor = True
        Me.optHaftpflichtVSU.Properties.Appearance.Options.UseFont = True
        Me.optHaftpflichtVSU.Properties.Appearance.Options.UseForeColor = True
        Me.optHaftpflichtVSU.Properties.Appearance.Options.UseTextOptions = True
        Me.optHaftpflichtVSU.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optHaftpflichtVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optHaftpflichtVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optHaftpflichtVSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optHaftpflichtVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optHaftpflichtVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optHaftpflichtVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optHaftpflichtVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optHaftpflichtVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optHaftpflichtVSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.optHaftpflichtVSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optHaftpflichtVSU.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optHaftpflichtVSU.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optHaftpflichtVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optHaftpflichtVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optHaftpflichtVSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optHaftpflichtVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optHaftpflichtVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optHaftpflichtVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optHaftpflichtVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optHaftpflichtVSU.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Decimal), "2.000.000 EUR für Personenschäden, 1.000.000 EUR für Sach- und Vermögensschäde" & _
                    "n"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Decimal), "2.000.000 EUR pauschal für Personen-, Sach- und Vermögensschäden"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Decimal), "3.000.000 EUR pauschal für Personen-, Sach- und Vermögensschäden"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Decimal), "5.000.000 EUR pauschal für Personen-, Sach- und Vermögensschäden")})
        Me.optHaftpflichtVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optHaftpflichtVSU.Size = New System.Drawing.Size(100, 80)
        Me.optHaftpflichtVSU.TabIndex = 118
        '
        'curHaftJahresbeitrag
        '
        Me.curHaftJahresbeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curHaftJahresbeitrag.EditValue = 0
        Me.curHaftJahresbeitrag.Fehlermeldung = Nothing
        Me.curHaftJahresbeitrag.HideValueByDisabling = False
        Me.curHaftJahresbeitrag.IsError = False
        Me.curHaftJahresbeitrag.IsPflichtfeld = False
        Me.curHaftJahresbeitrag.IsReadOnly = True
        Me.curHaftJahresbeitrag.KillValueByDisabling = True
        Me.curHaftJahresbeitrag.Location = New System.Drawing.Point(679, 284)
        Me.curHaftJahresbeitrag.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curHaftJahresbeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curHaftJahresbeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curHaftJahresbeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curHaftJahresbeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curHaftJahresbeitrag.Name = "curHaftJahresbeitrag"
        Me.curHaftJahresbeitrag.NullByDisabled = True
        Me.curHaftJahresbeitrag.NumericFormat = "n2"
        Me.curHaftJahresbeitrag.Precision = 2
        Me.curHaftJahresbeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curHaftJahresbeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curHaftJahresbeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curHaftJahresbeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curHaftJahresbeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curHaftJahresbeitrag.Properties.Appearance.Options.UseFont = True
        Me.curHaftJahresbeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curHaftJahresbeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curHaftJahresbeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curHaftJahresbeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curHaftJahresbeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curHaftJahresbeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curHaftJahresbeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curHaftJahresbeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curHaftJahresbeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curHaftJahresbeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curHaftJahresbeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curHaftJahresbeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curHaftJahresbeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curHaftJahresbeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curHaftJahresbeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curHaftJahresbeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curHaftJahresbeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curHaftJahresbeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curHaftJahresbeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curHaftJahresbeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curHaftJahresbeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curHaftJahresbeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curHaftJahresbeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curHaftJahresbeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curHaftJahresbeitrag.Properties.AutoHeight = False
        Me.curHaftJahresbeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curHaftJahresbeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curHaftJahresbeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curHaftJahresbeitrag.Properties.ReadOnly = True
        Me.curHaftJahresbeitrag.Round1000 = False
        Me.curHaftJahresbeitrag.ShowErrorMsg = True
        Me.curHaftJahresbeitrag.ShowZeroValue = False
        Me.curHaftJahresbeitrag.Size = New System.Drawing.Size(80, 20)
        Me.curHaftJahresbeitrag.TabIndex = 153
        Me.curHaftJahresbeitrag.TabStop = False
        '
        'perHaftSondernachlass
        '
        Me.perHaftSondernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perHaftSondernachlass.EditValue = 0
        Me.perHaftSondernachlass.Fehlermeldung = Nothing
        Me.perHaftSondernachlass.HideValueByDisabling = False
        Me.perHaftSondernachlass.IsError = False
        Me.perHaftSondernachlass.IsPflichtfeld = False
        Me.perHaftSondernachlass.IsReadOnly = False
        Me.perHaftSondernachlass.KillValueByDisabling = True
        Me.perHaftSondernachlass.Location = New System.Drawing.Point(635, 310)
        Me.perHaftSondernachlass.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perHaftSondernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perHaftSondernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perHaftSondernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perHaftSondernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perHaftSondernachlass.Name = "perHaftSondernachlass"
        Me.perHaftSondernachlass.NullByDisabled = True
        Me.perHaftSondernachlass.NumericFormat = "n2"
        Me.perHaftSondernachlass.Precision = 2
        Me.perHaftSondernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perHaftSondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perHaftSondernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perHaftSondernachlass.Properties.Appearance.Options.UseFont = True
        Me.perHaftSondernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perHaftSondernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perHaftSondernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perHaftSondernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perHaftSondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perHaftSondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perHaftSondernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perHaftSondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perHaftSondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perHaftSondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perHaftSondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perHaftSondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perHaftSondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perHaftSondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perHaftSondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perHaftSondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perHaftSondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perHaftSondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perHaftSondernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perHaftSondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perHaftSondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perHaftSondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perHaftSondernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perHaftSondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perHaftSondernachlass.Properties.AutoHeight = False
        Me.perHaftSondernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perHaftSondernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perHaftSondernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perHaftSondernachlass.Properties.MaxLength = 2
        Me.perHaftSondernachlass.Round1000 = False
        Me.perHaftSondernachlass.ShowErrorMsg = True
        Me.perHaftSondernachlass.ShowZeroValue = False
        Me.perHaftSondernachlass.Size = New System.Drawing.Size(24, 20)
        Me.perHaftSondernachlass.TabIndex = 155
        Me.perHaftSondernachlass.TabStop = False
        '
        'perHaftDauernachlass
        '
        Me.perHaftDauernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perHaftDauernachlass.EditValue = 0
        Me.perHaftDauernachlass.Fehlermeldung = Nothing
        Me.perHaftDauernachlass.HideValueByDisabling = False
        Me.perHaftDauernachlass.IsError = False
        Me.perHaftDauernachlass.IsPflichtfeld = False
        Me.perHaftDauernachlass.IsReadOnly = True
        Me.perHaftDauernachlass.KillValueByDisabling = True
        Me.perHaftDauernachlass.Location = New System.Drawing.Point(635, 362)
        Me.perHaftDauernachlass.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perHaftDauernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perHaftDauernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perHaftDauernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perHaftDauernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perHaftDauernachlass.Name = "perHaftDauernachlass"
        Me.perHaftDauernachlass.NullByDisabled = True
        Me.perHaftDauernachlass.NumericFormat = "n2"
        Me.perHaftDauernachlass.Precision = 2
        Me.perHaftDauernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perHaftDauernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perHaftDauernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perHaftDauernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perHaftDauernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.perHaftDauernachlass.Properties.Appearance.Options.UseFont = True
        Me.perHaftDauernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perHaftDauernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perHaftDauernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perHaftDauernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perHaftDauernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    End Sub

End Class

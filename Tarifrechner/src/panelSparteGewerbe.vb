Imports System.Xml.XPath
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

#Region "Vom Designer generierter Code"

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        '
        'bsCalc_BU_F_man
        '
        Me.bsCalc_BU_F_man.Location = New System.Drawing.Point(340, 352)
        Me.bsCalc_BU_F_man.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BU_F_man.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BU_F_man.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_F_man.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BU_F_man.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BU_F_man.Name = "bsCalc_BU_F_man"
        Me.bsCalc_BU_F_man.NullByDisabled = True
        Me.bsCalc_BU_F_man.NumericFormat = "n2"
        Me.bsCalc_BU_F_man.Precision = 2
        Me.bsCalc_BU_F_man.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BU_F_man.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_F_man.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_F_man.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BU_F_man.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BU_F_man.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BU_F_man.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_F_man.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_F_man.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_F_man.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BU_F_man.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BU_F_man.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_F_man.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_F_man.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_F_man.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BU_F_man.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BU_F_man.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BU_F_man.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BU_F_man.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_F_man.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_F_man.Properties.AutoHeight = False
        Me.bsCalc_BU_F_man.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_BU_F_man.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BU_F_man.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_F_man.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BU_F_man.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_F_man.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BU_F_man.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BU_F_man.Round1000 = False
        Me.bsCalc_BU_F_man.ShowErrorMsg = True
        Me.bsCalc_BU_F_man.ShowZeroValue = False
        Me.bsCalc_BU_F_man.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BU_F_man.TabIndex = 49
        Me.bsCalc_BU_F_man.Visible = False
        '
        'bsCalc_BU_ST_man
        '
        Me.bsCalc_BU_ST_man.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_ST_man.EditValue = ""
        Me.bsCalc_BU_ST_man.Enabled = False
        Me.bsCalc_BU_ST_man.Fehlermeldung = Nothing
        Me.bsCalc_BU_ST_man.HideValueByDisabling = False
        Me.bsCalc_BU_ST_man.IsError = False
        Me.bsCalc_BU_ST_man.IsPflichtfeld = False
        Me.bsCalc_BU_ST_man.IsReadOnly = False
        Me.bsCalc_BU_ST_man.KillValueByDisabling = True
        Me.bsCalc_BU_ST_man.Location = New System.Drawing.Point(700, 352)
        Me.bsCalc_BU_ST_man.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BU_ST_man.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BU_ST_man.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_ST_man.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BU_ST_man.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BU_ST_man.Name = "bsCalc_BU_ST_man"
        Me.bsCalc_BU_ST_man.NullByDisabled = True
        Me.bsCalc_BU_ST_man.NumericFormat = "n2"
        Me.bsCalc_BU_ST_man.Precision = 2
        Me.bsCalc_BU_ST_man.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BU_ST_man.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ST_man.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ST_man.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BU_ST_man.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BU_ST_man.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BU_ST_man.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_ST_man.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_ST_man.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ST_man.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ST_man.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BU_ST_man.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BU_ST_man.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BU_ST_man.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BU_ST_man.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_ST_man.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ST_man.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ST_man.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BU_ST_man.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BU_ST_man.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_ST_man.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ST_man.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ST_man.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BU_ST_man.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BU_ST_man.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BU_ST_man.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BU_ST_man.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_ST_man.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_ST_man.Properties.AutoHeight = False
        Me.bsCalc_BU_ST_man.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_BU_ST_man.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BU_ST_man.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_ST_man.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BU_ST_man.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_ST_man.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BU_ST_man.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BU_ST_man.Round1000 = False
        Me.bsCalc_BU_ST_man.ShowErrorMsg = True
        Me.bsCalc_BU_ST_man.ShowZeroValue = False
        Me.bsCalc_BU_ST_man.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BU_ST_man.TabIndex = 55
        Me.bsCalc_BU_ST_man.Visible = False
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl43.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl43.Location = New System.Drawing.Point(11, 385)
        Me.LabelControl43.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl43.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl43.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(269, 14)
        Me.LabelControl43.TabIndex = 48
        Me.LabelControl43.Text = "Abweichender (manueller) Beitragssatz BU"
        Me.LabelControl43.Visible = False
        '
        'perZuschlagBU_F
        '
        Me.perZuschlagBU_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perZuschlagBU_F.EditValue = ""
        Me.perZuschlagBU_F.Fehlermeldung = Nothing
        Me.perZuschlagBU_F.HideValueByDisabling = False
        Me.perZuschlagBU_F.IsError = False
        Me.perZuschlagBU_F.IsPflichtfeld = False
        Me.perZuschlagBU_F.IsReadOnly = True
        Me.perZuschlagBU_F.KillValueByDisabling = True
        Me.perZuschlagBU_F.Location = New System.Drawing.Point(340, 295)
        Me.perZuschlagBU_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perZuschlagBU_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perZuschlagBU_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perZuschlagBU_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perZuschlagBU_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perZuschlagBU_F.Name = "perZuschlagBU_F"
        Me.perZuschlagBU_F.NullByDisabled = True
        Me.perZuschlagBU_F.NumericFormat = "n0"
        Me.perZuschlagBU_F.Precision = 0
        Me.perZuschlagBU_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perZuschlagBU_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perZuschlagBU_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_F.Properties.Appearance.Options.UseBackColor = True
        Me.perZuschlagBU_F.Properties.Appearance.Options.UseFont = True
        Me.perZuschlagBU_F.Properties.Appearance.Options.UseForeColor = True
        Me.perZuschlagBU_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perZuschlagBU_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perZuschlagBU_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perZuschlagBU_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perZuschlagBU_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perZuschlagBU_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perZuschlagBU_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perZuschlagBU_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perZuschlagBU_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perZuschlagBU_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perZuschlagBU_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perZuschlagBU_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perZuschlagBU_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perZuschlagBU_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perZuschlagBU_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perZuschlagBU_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perZuschlagBU_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perZuschlagBU_F.Properties.AutoHeight = False
        Me.perZuschlagBU_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perZuschlagBU_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perZuschlagBU_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perZuschlagBU_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perZuschlagBU_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perZuschlagBU_F.Properties.ReadOnly = True
        Me.perZuschlagBU_F.Round1000 = False
        Me.perZuschlagBU_F.ShowErrorMsg = True
        Me.perZuschlagBU_F.ShowZeroValue = False
        Me.perZuschlagBU_F.Size = New System.Drawing.Size(60, 25)
        Me.perZuschlagBU_F.TabIndex = 17
        Me.perZuschlagBU_F.TabStop = False
        Me.perZuschlagBU_F.Visible = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(404, 300)
        Me.LabelControl12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl12.TabIndex = 18
        Me.LabelControl12.Text = "%"
        Me.LabelControl12.Visible = False
        '
        'bsCalc_BU_LW_man
        '
        Me.bsCalc_BU_LW_man.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_LW_man.EditValue = ""
        Me.bsCalc_BU_LW_man.Enabled = False
        Me.bsCalc_BU_LW_man.Fehlermeldung = Nothing
        Me.bsCalc_BU_LW_man.HideValueByDisabling = False
        Me.bsCalc_BU_LW_man.IsError = False
        Me.bsCalc_BU_LW_man.IsPflichtfeld = False
        Me.bsCalc_BU_LW_man.IsReadOnly = False
        Me.bsCalc_BU_LW_man.KillValueByDisabling = True
        Me.bsCalc_BU_LW_man.Location = New System.Drawing.Point(580, 352)
        Me.bsCalc_BU_LW_man.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BU_LW_man.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BU_LW_man.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_LW_man.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BU_LW_man.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BU_LW_man.Name = "bsCalc_BU_LW_man"
        Me.bsCalc_BU_LW_man.NullByDisabled = True
        Me.bsCalc_BU_LW_man.NumericFormat = "n2"
        Me.bsCalc_BU_LW_man.Precision = 2
        Me.bsCalc_BU_LW_man.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BU_LW_man.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_LW_man.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_LW_man.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BU_LW_man.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BU_LW_man.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BU_LW_man.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_LW_man.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_LW_man.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_LW_man.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_LW_man.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BU_LW_man.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BU_LW_man.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BU_LW_man.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BU_LW_man.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_LW_man.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_LW_man.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_LW_man.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BU_LW_man.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BU_LW_man.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_LW_man.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_LW_man.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_LW_man.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BU_LW_man.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BU_LW_man.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BU_LW_man.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BU_LW_man.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_LW_man.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_LW_man.Properties.AutoHeight = False
        Me.bsCalc_BU_LW_man.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_BU_LW_man.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BU_LW_man.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_LW_man.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BU_LW_man.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_LW_man.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BU_LW_man.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BU_LW_man.Round1000 = False
        Me.bsCalc_BU_LW_man.ShowErrorMsg = True
        Me.bsCalc_BU_LW_man.ShowZeroValue = False
        Me.bsCalc_BU_LW_man.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BU_LW_man.TabIndex = 53
        Me.bsCalc_BU_LW_man.Visible = False
        '
        'perZuschlagBU_ED
        '
        Me.perZuschlagBU_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perZuschlagBU_ED.EditValue = ""
        Me.perZuschlagBU_ED.Fehlermeldung = Nothing
        Me.perZuschlagBU_ED.HideValueByDisabling = False
        Me.perZuschlagBU_ED.IsError = False
        Me.perZuschlagBU_ED.IsPflichtfeld = False
        Me.perZuschlagBU_ED.IsReadOnly = True
        Me.perZuschlagBU_ED.KillValueByDisabling = True
        Me.perZuschlagBU_ED.Location = New System.Drawing.Point(460, 295)
        Me.perZuschlagBU_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perZuschlagBU_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perZuschlagBU_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perZuschlagBU_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perZuschlagBU_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perZuschlagBU_ED.Name = "perZuschlagBU_ED"
        Me.perZuschlagBU_ED.NullByDisabled = True
        Me.perZuschlagBU_ED.NumericFormat = "n0"
        Me.perZuschlagBU_ED.Precision = 0
        Me.perZuschlagBU_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perZuschlagBU_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perZuschlagBU_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perZuschlagBU_ED.Properties.Appearance.Options.UseFont = True
        Me.perZuschlagBU_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perZuschlagBU_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perZuschlagBU_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perZuschlagBU_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perZuschlagBU_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perZuschlagBU_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perZuschlagBU_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perZuschlagBU_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perZuschlagBU_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perZuschlagBU_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perZuschlagBU_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perZuschlagBU_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perZuschlagBU_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perZuschlagBU_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perZuschlagBU_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perZuschlagBU_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perZuschlagBU_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perZuschlagBU_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perZuschlagBU_ED.Properties.AutoHeight = False
        Me.perZuschlagBU_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perZuschlagBU_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perZuschlagBU_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perZuschlagBU_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perZuschlagBU_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perZuschlagBU_ED.Properties.ReadOnly = True
        Me.perZuschlagBU_ED.Round1000 = False
        Me.perZuschlagBU_ED.ShowErrorMsg = True
        Me.perZuschlagBU_ED.ShowZeroValue = False
        Me.perZuschlagBU_ED.Size = New System.Drawing.Size(60, 25)
        Me.perZuschlagBU_ED.TabIndex = 19
        Me.perZuschlagBU_ED.TabStop = False
        Me.perZuschlagBU_ED.Visible = False
        '
        'bsCalc_BU_ED_man
        '
        Me.bsCalc_BU_ED_man.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_ED_man.EditValue = ""
        Me.bsCalc_BU_ED_man.Enabled = False
        Me.bsCalc_BU_ED_man.Fehlermeldung = Nothing
        Me.bsCalc_BU_ED_man.HideValueByDisabling = False
        Me.bsCalc_BU_ED_man.IsError = False
        Me.bsCalc_BU_ED_man.IsPflichtfeld = False
        Me.bsCalc_BU_ED_man.IsReadOnly = False
        Me.bsCalc_BU_ED_man.KillValueByDisabling = True
        Me.bsCalc_BU_ED_man.Location = New System.Drawing.Point(460, 352)
        Me.bsCalc_BU_ED_man.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BU_ED_man.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BU_ED_man.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_ED_man.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BU_ED_man.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BU_ED_man.Name = "bsCalc_BU_ED_man"
        Me.bsCalc_BU_ED_man.NullByDisabled = True
        Me.bsCalc_BU_ED_man.NumericFormat = "n2"
        Me.bsCalc_BU_ED_man.Precision = 2
        Me.bsCalc_BU_ED_man.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BU_ED_man.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ED_man.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ED_man.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BU_ED_man.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BU_ED_man.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BU_ED_man.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_ED_man.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_ED_man.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ED_man.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ED_man.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BU_ED_man.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BU_ED_man.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BU_ED_man.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BU_ED_man.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_ED_man.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ED_man.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ED_man.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BU_ED_man.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BU_ED_man.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_ED_man.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ED_man.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ED_man.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BU_ED_man.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BU_ED_man.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BU_ED_man.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BU_ED_man.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_ED_man.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_ED_man.Properties.AutoHeight = False
        Me.bsCalc_BU_ED_man.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_BU_ED_man.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BU_ED_man.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_ED_man.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BU_ED_man.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_ED_man.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BU_ED_man.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BU_ED_man.Round1000 = False
        Me.bsCalc_BU_ED_man.ShowErrorMsg = True
        Me.bsCalc_BU_ED_man.ShowZeroValue = False
        Me.bsCalc_BU_ED_man.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BU_ED_man.TabIndex = 51
        Me.bsCalc_BU_ED_man.Visible = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Location = New System.Drawing.Point(524, 300)
        Me.LabelControl17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl17.TabIndex = 20
        Me.LabelControl17.Text = "%"
        Me.LabelControl17.Visible = False
        '
        'unitCalc_BU_ELEM
        '
        Me.unitCalc_BU_ELEM.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_BU_ELEM.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_BU_ELEM.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_BU_ELEM.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_BU_ELEM.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_BU_ELEM.Location = New System.Drawing.Point(884, 266)
        Me.unitCalc_BU_ELEM.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_BU_ELEM.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_BU_ELEM.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_BU_ELEM.Name = "unitCalc_BU_ELEM"
        Me.unitCalc_BU_ELEM.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_BU_ELEM.TabIndex = 37
        Me.unitCalc_BU_ELEM.Text = "‰"
        '
        'perZuschlagBU_LW
        '
        Me.perZuschlagBU_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perZuschlagBU_LW.EditValue = ""
        Me.perZuschlagBU_LW.Fehlermeldung = Nothing
        Me.perZuschlagBU_LW.HideValueByDisabling = False
        Me.perZuschlagBU_LW.IsError = False
        Me.perZuschlagBU_LW.IsPflichtfeld = False
        Me.perZuschlagBU_LW.IsReadOnly = True
        Me.perZuschlagBU_LW.KillValueByDisabling = True
        Me.perZuschlagBU_LW.Location = New System.Drawing.Point(580, 295)
        Me.perZuschlagBU_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perZuschlagBU_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perZuschlagBU_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perZuschlagBU_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perZuschlagBU_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perZuschlagBU_LW.Name = "perZuschlagBU_LW"
        Me.perZuschlagBU_LW.NullByDisabled = True
        Me.perZuschlagBU_LW.NumericFormat = "n0"
        Me.perZuschlagBU_LW.Precision = 0
        Me.perZuschlagBU_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perZuschlagBU_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perZuschlagBU_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perZuschlagBU_LW.Properties.Appearance.Options.UseFont = True
        Me.perZuschlagBU_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perZuschlagBU_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perZuschlagBU_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perZuschlagBU_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))

    End Sub

#End Region

End Class

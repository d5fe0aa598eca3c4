Imports System
Imports System.Math
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports System.ComponentModel
Imports System.Drawing.Printing

Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'perZuschlagBU_LW
        '
        Me.perZuschlagBU_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perZuschlagBU_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perZuschlagBU_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perZuschlagBU_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perZuschlagBU_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perZuschlagBU_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perZuschlagBU_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perZuschlagBU_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perZuschlagBU_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perZuschlagBU_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perZuschlagBU_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perZuschlagBU_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perZuschlagBU_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perZuschlagBU_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perZuschlagBU_LW.Properties.AutoHeight = False
        Me.perZuschlagBU_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perZuschlagBU_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perZuschlagBU_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perZuschlagBU_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perZuschlagBU_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perZuschlagBU_LW.Properties.ReadOnly = True
        Me.perZuschlagBU_LW.Round1000 = False
        Me.perZuschlagBU_LW.ShowErrorMsg = True
        Me.perZuschlagBU_LW.ShowZeroValue = False
        Me.perZuschlagBU_LW.Size = New System.Drawing.Size(60, 25)
        Me.perZuschlagBU_LW.TabIndex = 21
        Me.perZuschlagBU_LW.TabStop = False
        Me.perZuschlagBU_LW.Visible = False
        '
        'lblCalc_BU_Summe
        '
        Me.lblCalc_BU_Summe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_BU_Summe.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_BU_Summe.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_BU_Summe.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_BU_Summe.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_BU_Summe.Location = New System.Drawing.Point(13, 421)
        Me.lblCalc_BU_Summe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_BU_Summe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_BU_Summe.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_BU_Summe.Name = "lblCalc_BU_Summe"
        Me.lblCalc_BU_Summe.Size = New System.Drawing.Size(242, 14)
        Me.lblCalc_BU_Summe.TabIndex = 37
        Me.lblCalc_BU_Summe.Text = "Gesamtbeitrag Betriebsunterbrechung"
        Me.lblCalc_BU_Summe.Visible = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl18.Location = New System.Drawing.Point(644, 300)
        Me.LabelControl18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl18.TabIndex = 22
        Me.LabelControl18.Text = "%"
        Me.LabelControl18.Visible = False
        '
        'curCalc_BU_Summe
        '
        Me.curCalc_BU_Summe.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_BU_Summe.EditValue = ""
        Me.curCalc_BU_Summe.Fehlermeldung = Nothing
        Me.curCalc_BU_Summe.HideValueByDisabling = False
        Me.curCalc_BU_Summe.IsError = False
        Me.curCalc_BU_Summe.IsPflichtfeld = False
        Me.curCalc_BU_Summe.IsReadOnly = True
        Me.curCalc_BU_Summe.KillValueByDisabling = True
        Me.curCalc_BU_Summe.Location = New System.Drawing.Point(340, 418)
        Me.curCalc_BU_Summe.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_BU_Summe.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_BU_Summe.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_BU_Summe.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_BU_Summe.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_BU_Summe.Name = "curCalc_BU_Summe"
        Me.curCalc_BU_Summe.NullByDisabled = True
        Me.curCalc_BU_Summe.NumericFormat = "n2"
        Me.curCalc_BU_Summe.Precision = 2
        Me.curCalc_BU_Summe.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_BU_Summe.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_BU_Summe.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BU_Summe.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BU_Summe.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_BU_Summe.Properties.Appearance.Options.UseFont = True
        Me.curCalc_BU_Summe.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_BU_Summe.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_BU_Summe.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_BU_Summe.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_BU_Summe.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BU_Summe.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BU_Summe.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_BU_Summe.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_BU_Summe.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_BU_Summe.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_BU_Summe.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_BU_Summe.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BU_Summe.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BU_Summe.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_BU_Summe.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_BU_Summe.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_BU_Summe.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BU_Summe.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BU_Summe.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_BU_Summe.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_BU_Summe.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_BU_Summe.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_BU_Summe.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_BU_Summe.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_BU_Summe.Properties.AutoHeight = False
        Me.curCalc_BU_Summe.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_BU_Summe.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_BU_Summe.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_BU_Summe.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_BU_Summe.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_BU_Summe.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_BU_Summe.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_BU_Summe.Properties.ReadOnly = True
        Me.curCalc_BU_Summe.Round1000 = False
        Me.curCalc_BU_Summe.ShowErrorMsg = True
        Me.curCalc_BU_Summe.ShowZeroValue = False
        Me.curCalc_BU_Summe.Size = New System.Drawing.Size(100, 25)
        Me.curCalc_BU_Summe.TabIndex = 45
        Me.curCalc_BU_Summe.TabStop = False
        Me.curCalc_BU_Summe.Visible = False
        '
        'perZuschlagBU_ST
        '
        Me.perZuschlagBU_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perZuschlagBU_ST.EditValue = ""
        Me.perZuschlagBU_ST.Fehlermeldung = Nothing
        Me.perZuschlagBU_ST.HideValueByDisabling = False
        Me.perZuschlagBU_ST.IsError = False
        Me.perZuschlagBU_ST.IsPflichtfeld = False
        Me.perZuschlagBU_ST.IsReadOnly = True
        Me.perZuschlagBU_ST.KillValueByDisabling = True
        Me.perZuschlagBU_ST.Location = New System.Drawing.Point(700, 295)
        Me.perZuschlagBU_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perZuschlagBU_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perZuschlagBU_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perZuschlagBU_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perZuschlagBU_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perZuschlagBU_ST.Name = "perZuschlagBU_ST"
        Me.perZuschlagBU_ST.NullByDisabled = True
        Me.perZuschlagBU_ST.NumericFormat = "n0"
        Me.perZuschlagBU_ST.Precision = 0
        Me.perZuschlagBU_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perZuschlagBU_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perZuschlagBU_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perZuschlagBU_ST.Properties.Appearance.Options.UseFont = True
        Me.perZuschlagBU_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perZuschlagBU_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perZuschlagBU_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perZuschlagBU_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perZuschlagBU_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perZuschlagBU_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perZuschlagBU_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perZuschlagBU_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perZuschlagBU_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perZuschlagBU_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perZuschlagBU_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perZuschlagBU_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perZuschlagBU_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perZuschlagBU_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perZuschlagBU_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perZuschlagBU_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perZuschlagBU_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perZuschlagBU_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perZuschlagBU_ST.Properties.AutoHeight = False
        Me.perZuschlagBU_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perZuschlagBU_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perZuschlagBU_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perZuschlagBU_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perZuschlagBU_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perZuschlagBU_ST.Properties.ReadOnly = True
        Me.perZuschlagBU_ST.Round1000 = False
        Me.perZuschlagBU_ST.ShowErrorMsg = True
        Me.perZuschlagBU_ST.ShowZeroValue = False
        Me.perZuschlagBU_ST.Size = New System.Drawing.Size(60, 25)
        Me.perZuschlagBU_ST.TabIndex = 23
        Me.perZuschlagBU_ST.TabStop = False
        Me.perZuschlagBU_ST.Visible = False
        '
        'curCalc_BU_ELEM
        '
        Me.curCalc_BU_ELEM.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_BU_ELEM.EditValue = ""
        Me.curCalc_BU_ELEM.Fehlermeldung = Nothing
        Me.curCalc_BU_ELEM.HideValueByDisabling = False
        Me.curCalc_BU_ELEM.IsError = False
        Me.curCalc_BU_ELEM.IsPflichtfeld = False
        Me.curCalc_BU_ELEM.IsReadOnly = True
        Me.curCalc_BU_ELEM.KillValueByDisabling = True
        Me.curCalc_BU_ELEM.Location = New System.Drawing.Point(820, 384)
        Me.curCalc_BU_ELEM.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_BU_ELEM.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_BU_ELEM.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_BU_ELEM.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_BU_ELEM.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_BU_ELEM.Name = "curCalc_BU_ELEM"
        Me.curCalc_BU_ELEM.NullByDisabled = True
        Me.curCalc_BU_ELEM.NumericFormat = "n2"
        Me.curCalc_BU_ELEM.Precision = 2
        Me.curCalc_BU_ELEM.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_BU_ELEM.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_BU_ELEM.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BU_ELEM.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BU_ELEM.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_BU_ELEM.Properties.Appearance.Options.UseFont = True
        Me.curCalc_BU_ELEM.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_BU_ELEM.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_BU_ELEM.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_BU_ELEM.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_BU_ELEM.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BU_ELEM.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BU_ELEM.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_BU_ELEM.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_BU_ELEM.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_BU_ELEM.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_BU_ELEM.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_BU_ELEM.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BU_ELEM.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BU_ELEM.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_BU_ELEM.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_BU_ELEM.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_BU_ELEM.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BU_ELEM.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BU_ELEM.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_BU_ELEM.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_BU_ELEM.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_BU_ELEM.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_BU_ELEM.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_BU_ELEM.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_BU_ELEM.Properties.AutoHeight = False
        Me.curCalc_BU_ELEM.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_BU_ELEM.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_BU_ELEM.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_BU_ELEM.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_BU_ELEM.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_BU_ELEM.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_BU_ELEM.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_BU_ELEM.Properties.ReadOnly = True
        Me.curCalc_BU_ELEM.Round1000 = False
        Me.curCalc_BU_ELEM.ShowErrorMsg = True
        Me.curCalc_BU_ELEM.ShowZeroValue = False
        Me.curCalc_BU_ELEM.Size = New System.Drawing.Size(100, 25)
        Me.curCalc_BU_ELEM.TabIndex = 44
        Me.curCalc_BU_ELEM.TabStop = False
        Me.curCalc_BU_ELEM.Visible = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl19.Location = New System.Drawing.Point(764, 300)
        Me.LabelControl19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl19.TabIndex = 24
        Me.LabelControl19.Text = "%"
        Me.LabelControl19.Visible = False
        '
        'bsCalc_BU_ELEM
        '
        Me.bsCalc_BU_ELEM.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_ELEM.EditValue = ""
        Me.bsCalc_BU_ELEM.Fehlermeldung = Nothing
        Me.bsCalc_BU_ELEM.HideValueByDisabling = False
        Me.bsCalc_BU_ELEM.IsError = False
        Me.bsCalc_BU_ELEM.IsPflichtfeld = False
        Me.bsCalc_BU_ELEM.IsReadOnly = True
        Me.bsCalc_BU_ELEM.KillValueByDisabling = True
        Me.bsCalc_BU_ELEM.Location = New System.Drawing.Point(820, 262)
        Me.bsCalc_BU_ELEM.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BU_ELEM.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BU_ELEM.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_ELEM.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BU_ELEM.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BU_ELEM.Name = "bsCalc_BU_ELEM"
        Me.bsCalc_BU_ELEM.NullByDisabled = True
        Me.bsCalc_BU_ELEM.NumericFormat = "n5"
        Me.bsCalc_BU_ELEM.Precision = 5
        Me.bsCalc_BU_ELEM.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BU_ELEM.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_BU_ELEM.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ELEM.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ELEM.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_BU_ELEM.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BU_ELEM.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BU_ELEM.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BU_ELEM.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_ELEM.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_ELEM.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ELEM.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ELEM.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BU_ELEM.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BU_ELEM.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BU_ELEM.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BU_ELEM.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_ELEM.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ELEM.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ELEM.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BU_ELEM.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BU_ELEM.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_ELEM.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ELEM.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ELEM.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BU_ELEM.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BU_ELEM.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BU_ELEM.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BU_ELEM.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_ELEM.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_ELEM.Properties.AutoHeight = False
        Me.bsCalc_BU_ELEM.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_BU_ELEM.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BU_ELEM.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_ELEM.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BU_ELEM.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_ELEM.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BU_ELEM.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BU_ELEM.Properties.ReadOnly = True
        Me.bsCalc_BU_ELEM.Round1000 = False
        Me.bsCalc_BU_ELEM.ShowErrorMsg = True
        Me.bsCalc_BU_ELEM.ShowZeroValue = False
        Me.bsCalc_BU_ELEM.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BU_ELEM.TabIndex = 36
        Me.bsCalc_BU_ELEM.TabStop = False
        '
        'perZuschlagBU_ELEM
        '
        Me.perZuschlagBU_ELEM.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perZuschlagBU_ELEM.EditValue = ""
        Me.perZuschlagBU_ELEM.Fehlermeldung = Nothing
        Me.perZuschlagBU_ELEM.HideValueByDisabling = False
        Me.perZuschlagBU_ELEM.IsError = False
        Me.perZuschlagBU_ELEM.IsPflichtfeld = False
        Me.perZuschlagBU_ELEM.IsReadOnly = True
        Me.perZuschlagBU_ELEM.KillValueByDisabling = True
        Me.perZuschlagBU_ELEM.Location = New System.Drawing.Point(820, 295)
        Me.perZuschlagBU_ELEM.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perZuschlagBU_ELEM.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perZuschlagBU_ELEM.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perZuschlagBU_ELEM.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perZuschlagBU_ELEM.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perZuschlagBU_ELEM.Name = "perZuschlagBU_ELEM"
        Me.perZuschlagBU_ELEM.NullByDisabled = True
        Me.perZuschlagBU_ELEM.NumericFormat = "n0"
        Me.perZuschlagBU_ELEM.Precision = 0
        Me.perZuschlagBU_ELEM.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perZuschlagBU_ELEM.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perZuschlagBU_ELEM.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ELEM.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ELEM.Properties.Appearance.Options.UseBackColor = True
        Me.perZuschlagBU_ELEM.Properties.Appearance.Options.UseFont = True
        Me.perZuschlagBU_ELEM.Properties.Appearance.Options.UseForeColor = True
        Me.perZuschlagBU_ELEM.Properties.Appearance.Options.UseTextOptions = True
        Me.perZuschlagBU_ELEM.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perZuschlagBU_ELEM.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perZuschlagBU_ELEM.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ELEM.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ELEM.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perZuschlagBU_ELEM.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perZuschlagBU_ELEM.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perZuschlagBU_ELEM.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perZuschlagBU_ELEM.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perZuschlagBU_ELEM.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ELEM.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ELEM.Properties.AppearanceFocused.Options.UseFont = True
        Me.perZuschlagBU_ELEM.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perZuschlagBU_ELEM.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perZuschlagBU_ELEM.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perZuschlagBU_ELEM.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perZuschlagBU_ELEM.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perZuschlagBU_ELEM.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perZuschlagBU_ELEM.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perZuschlagBU_ELEM.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perZuschlagBU_ELEM.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perZuschlagBU_ELEM.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perZuschlagBU_ELEM.Properties.AutoHeight = False
        Me.perZuschlagBU_ELEM.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perZuschlagBU_ELEM.Properties.DisplayFormat.FormatString = "n2"
        Me.perZuschlagBU_ELEM.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perZuschlagBU_ELEM.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perZuschlagBU_ELEM.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perZuschlagBU_ELEM.Properties.ReadOnly = True
        Me.perZuschlagBU_ELEM.Round1000 = False
        Me.perZuschlagBU_ELEM.ShowErrorMsg = True
        Me.perZuschlagBU_ELEM.ShowZeroValue = False
        Me.perZuschlagBU_ELEM.Size = New System.Drawing.Size(60, 25)
        Me.perZuschlagBU_ELEM.TabIndex = 25
        Me.perZuschlagBU_ELEM.TabStop = False
        Me.perZuschlagBU_ELEM.Visible = False
        '
        'perAnteilBUanGG
        '
        Me.perAnteilBUanGG.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perAnteilBUanGG.EditValue = ""
        Me.perAnteilBUanGG.Fehlermeldung = Nothing
        Me.perAnteilBUanGG.HideValueByDisabling = False
        Me.perAnteilBUanGG.IsError = False
        Me.perAnteilBUanGG.IsPflichtfeld = False
        Me.perAnteilBUanGG.IsReadOnly = True
        Me.perAnteilBUanGG.KillValueByDisabling = True
        Me.perAnteilBUanGG.Location = New System.Drawing.Point(655, 428)
        Me.perAnteilBUanGG.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perAnteilBUanGG.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perAnteilBUanGG.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perAnteilBUanGG.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perAnteilBUanGG.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perAnteilBUanGG.Name = "perAnteilBUanGG"
        Me.perAnteilBUanGG.NullByDisabled = True
        Me.perAnteilBUanGG.NumericFormat = "n1"
        Me.perAnteilBUanGG.Precision = 1
        Me.perAnteilBUanGG.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perAnteilBUanGG.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perAnteilBUanGG.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perAnteilBUanGG.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perAnteilBUanGG.Properties.Appearance.Options.UseBackColor = True
        Me.perAnteilBUanGG.Properties.Appearance.Options.UseFont = True
        Me.perAnteilBUanGG.Properties.Appearance.Options.UseForeColor = True
        Me.perAnteilBUanGG.Properties.Appearance.Options.UseTextOptions = True
        Me.perAnteilBUanGG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perAnteilBUanGG.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perAnteilBUanGG.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perAnteilBUanGG.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perAnteilBUanGG.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perAnteilBUanGG.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perAnteilBUanGG.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perAnteilBUanGG.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perAnteilBUanGG.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perAnteilBUanGG.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perAnteilBUanGG.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perAnteilBUanGG.Properties.AppearanceFocused.Options.UseFont = True
        Me.perAnteilBUanGG.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perAnteilBUanGG.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perAnteilBUanGG.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perAnteilBUanGG.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perAnteilBUanGG.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perAnteilBUanGG.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perAnteilBUanGG.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perAnteilBUanGG.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perAnteilBUanGG.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

    End Sub

End Class

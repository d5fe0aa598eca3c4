Partial Public Class panelSparteLandwirtschaftFE
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist zum Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'intFläche_ha
        '
        Me.intFläche_ha.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intFläche_ha.EditValue = ""
        Me.intFläche_ha.Fehlermeldung = Nothing
        Me.intFläche_ha.HideValueByDisabling = True
        Me.intFläche_ha.IsError = False
        Me.intFläche_ha.IsPflichtfeld = False
        Me.intFläche_ha.IsReadOnly = False
        Me.intFläche_ha.KillValueByDisabling = False
        Me.intFläche_ha.Location = New System.Drawing.Point(400, 91)
        Me.intFläche_ha.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.intFläche_ha.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.intFläche_ha.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intFläche_ha.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intFläche_ha.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intFläche_ha.Name = "intFläche_ha"
        Me.intFläche_ha.NullByDisabled = True
        Me.intFläche_ha.NumericFormat = "n0"
        Me.intFläche_ha.Precision = 0
        Me.intFläche_ha.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intFläche_ha.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intFläche_ha.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intFläche_ha.Properties.Appearance.Options.UseFont = True
        Me.intFläche_ha.Properties.Appearance.Options.UseForeColor = True
        Me.intFläche_ha.Properties.Appearance.Options.UseTextOptions = True
        Me.intFläche_ha.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intFläche_ha.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intFläche_ha.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intFläche_ha.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intFläche_ha.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intFläche_ha.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intFläche_ha.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intFläche_ha.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intFläche_ha.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intFläche_ha.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intFläche_ha.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intFläche_ha.Properties.AppearanceFocused.Options.UseFont = True
        Me.intFläche_ha.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intFläche_ha.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intFläche_ha.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intFläche_ha.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intFläche_ha.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intFläche_ha.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intFläche_ha.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intFläche_ha.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intFläche_ha.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intFläche_ha.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intFläche_ha.Properties.AutoHeight = False
        Me.intFläche_ha.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.intFläche_ha.Properties.DisplayFormat.FormatString = "c2"
        Me.intFläche_ha.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intFläche_ha.Properties.EditFormat.FormatString = "c2"
        Me.intFläche_ha.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intFläche_ha.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intFläche_ha.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intFläche_ha.Properties.ValidateOnEnterKey = True
        Me.intFläche_ha.Round1000 = False
        Me.intFläche_ha.ShowErrorMsg = True
        Me.intFläche_ha.ShowZeroValue = False
        Me.intFläche_ha.Size = New System.Drawing.Size(90, 25)
        Me.intFläche_ha.TabIndex = 3
        Me.intFläche_ha.Tag = "Save"
        '
        'curVSUabweichend
        '
        Me.curVSUabweichend.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUabweichend.EditValue = ""
        Me.curVSUabweichend.Fehlermeldung = Nothing
        Me.curVSUabweichend.HideValueByDisabling = True
        Me.curVSUabweichend.IsError = False
        Me.curVSUabweichend.IsPflichtfeld = False
        Me.curVSUabweichend.IsReadOnly = False
        Me.curVSUabweichend.KillValueByDisabling = False
        Me.curVSUabweichend.Location = New System.Drawing.Point(400, 182)
        Me.curVSUabweichend.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curVSUabweichend.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curVSUabweichend.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSUabweichend.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curVSUabweichend.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curVSUabweichend.Name = "curVSUabweichend"
        Me.curVSUabweichend.NullByDisabled = True
        Me.curVSUabweichend.NumericFormat = "n0"
        Me.curVSUabweichend.Precision = 0
        Me.curVSUabweichend.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curVSUabweichend.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSUabweichend.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curVSUabweichend.Properties.Appearance.Options.UseFont = True
        Me.curVSUabweichend.Properties.Appearance.Options.UseForeColor = True
        Me.curVSUabweichend.Properties.Appearance.Options.UseTextOptions = True
        Me.curVSUabweichend.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSUabweichend.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curVSUabweichend.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSUabweichend.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curVSUabweichend.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curVSUabweichend.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curVSUabweichend.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curVSUabweichend.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curVSUabweichend.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curVSUabweichend.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSUabweichend.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curVSUabweichend.Properties.AppearanceFocused.Options.UseFont = True
        Me.curVSUabweichend.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curVSUabweichend.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curVSUabweichend.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSUabweichend.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curVSUabweichend.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curVSUabweichend.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curVSUabweichend.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curVSUabweichend.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curVSUabweichend.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSUabweichend.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curVSUabweichend.Properties.AutoHeight = False
        Me.curVSUabweichend.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.curVSUabweichend.Properties.DisplayFormat.FormatString = "c2"
        Me.curVSUabweichend.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curVSUabweichend.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curVSUabweichend.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curVSUabweichend.Round1000 = False
        Me.curVSUabweichend.ShowErrorMsg = True
        Me.curVSUabweichend.ShowZeroValue = False
        Me.curVSUabweichend.Size = New System.Drawing.Size(90, 25)
        Me.curVSUabweichend.TabIndex = 9
        Me.curVSUabweichend.Tag = "Save"
        '
        'lblCalc_GG_VSU
        '
        Me.lblCalc_GG_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblCalc_GG_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_GG_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_GG_VSU.Location = New System.Drawing.Point(11, 151)
        Me.lblCalc_GG_VSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_GG_VSU.Name = "lblCalc_GG_VSU"
        Me.lblCalc_GG_VSU.Size = New System.Drawing.Size(148, 17)
        Me.lblCalc_GG_VSU.TabIndex = 5
        Me.lblCalc_GG_VSU.Text = "Versicherungssumme"
        '
        'curVSU
        '
        Me.curVSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSU.EditValue = ""
        Me.curVSU.Fehlermeldung = Nothing
        Me.curVSU.HideValueByDisabling = False
        Me.curVSU.IsError = False
        Me.curVSU.IsPflichtfeld = False
        Me.curVSU.IsReadOnly = True
        Me.curVSU.KillValueByDisabling = True
        Me.curVSU.Location = New System.Drawing.Point(400, 146)
        Me.curVSU.Margin = New System.Windows.Forms.Padding(5, 11, 5, 4)
        Me.curVSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curVSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curVSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curVSU.Name = "curVSU"
        Me.curVSU.NullByDisabled = True
        Me.curVSU.NumericFormat = "n0"
        Me.curVSU.Precision = 0
        Me.curVSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curVSU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.Appearance.Options.UseBackColor = True
        Me.curVSU.Properties.Appearance.Options.UseFont = True
        Me.curVSU.Properties.Appearance.Options.UseForeColor = True
        Me.curVSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curVSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curVSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curVSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curVSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curVSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curVSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curVSU.Properties.AutoHeight = False
        Me.curVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.curVSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curVSU.Properties.ReadOnly = True
        Me.curVSU.Round1000 = False
        Me.curVSU.ShowErrorMsg = True
        Me.curVSU.ShowZeroValue = False
        Me.curVSU.Size = New System.Drawing.Size(90, 25)
        Me.curVSU.TabIndex = 6
        Me.curVSU.TabStop = False
        '
        'grp08_Pauschaldeklaration
        '
        Me.grp08_Pauschaldeklaration.AktivesPanel = False
        Me.grp08_Pauschaldeklaration.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp08_Pauschaldeklaration.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp08_Pauschaldeklaration.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp08_Pauschaldeklaration.Appearance.Options.UseBackColor = True
        Me.grp08_Pauschaldeklaration.Appearance.Options.UseBorderColor = True
        Me.grp08_Pauschaldeklaration.Appearance.Options.UseFont = True
        Me.grp08_Pauschaldeklaration.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp08_Pauschaldeklaration.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp08_Pauschaldeklaration.AppearanceCaption.Options.UseFont = True
        Me.grp08_Pauschaldeklaration.AppearanceCaption.Options.UseForeColor = True
        Me.grp08_Pauschaldeklaration.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp08_Pauschaldeklaration.Controls.Add(Me.GenLabelEUR11)
        Me.grp08_Pauschaldeklaration.Controls.Add(Me.GenLabelEUR10)
        Me.grp08_Pauschaldeklaration.Controls.Add(Me.chkPauschaldeklaration)
        Me.grp08_Pauschaldeklaration.Controls.Add(Me.LabelControl4)
        Me.grp08_Pauschaldeklaration.Controls.Add(Me.curCalc_EE_BU_FE)
        Me.grp08_Pauschaldeklaration.Controls.Add(Me.lblCalc_EE_FE)
        Me.grp08_Pauschaldeklaration.Controls.Add(Me.lblBeitragsfreieEinschlüsse)
        Me.grp08_Pauschaldeklaration.Controls.Add(Me.curCalc_EE_FE)
        Me.grp08_Pauschaldeklaration.Label = "Erhöhung Entschädigungsgrenzen/beitragsfreien Einschlüsse gem. Angaben auf Kart" & _
            "eikarte ""Pauschaldeklaration"" (gemäß Ziffer 3.8)"
        Me.grp08_Pauschaldeklaration.Location = New System.Drawing.Point(0, 996)
        Me.grp08_Pauschaldeklaration.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp08_Pauschaldeklaration.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp08_Pauschaldeklaration.Margin = New System.Windows.Forms.Padding(5)
        Me.grp08_Pauschaldeklaration.Name = "grp08_Pauschaldeklaration"
        Me.grp08_Pauschaldeklaration.Padding = New System.Windows.Forms.Padding(5)
        Me.grp08_Pauschaldeklaration.Size = New System.Drawing.Size(944, 121)
        Me.grp08_Pauschaldeklaration.TabIndex = 7
        Me.grp08_Pauschaldeklaration.UseDisabledStatePainter = False
        Me.grp08_Pauschaldeklaration.Visible = False
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR11.Location = New System.Drawing.Point(495, 86)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR11.TabIndex = 453
        Me.GenLabelEUR11.Text = "€"
        '
        'GenLabelEUR10
        '
        Me.GenLabelEUR10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR10.Location = New System.Drawing.Point(495, 52)
        Me.GenLabelEUR10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR10.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR10.Name = "GenLabelEUR10"
        Me.GenLabelEUR10.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR10.TabIndex = 452
        Me.GenLabelEUR10.Text = "€"
        '
        'chkPauschaldeklaration
        '
        Me.chkPauschaldeklaration.EditValue = True
        Me.chkPauschaldeklaration.Fehlermeldung = Nothing
        Me.chkPauschaldeklaration.IsError = False
        Me.chkPauschaldeklaration.IsPflichtfeld = False
        Me.chkPauschaldeklaration.KillCheckByDisabling = False
        Me.chkPauschaldeklaration.Location = New System.Drawing.Point(9, 27)
        Me.chkPauschaldeklaration.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkPauschaldeklaration.Name = "chkPauschaldeklaration"
        Me.chkPauschaldeklaration.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkPauschaldeklaration.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPauschaldeklaration.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkPauschaldeklaration.Properties.Appearance.Options.UseBackColor = True
        Me.chkPauschaldeklaration.Properties.Appearance.Options.UseFont = True
        Me.chkPauschaldeklaration.Properties.Appearance.Options.UseForeColor = True
        Me.chkPauschaldeklaration.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPauschaldeklaration.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkPauschaldeklaration.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkPauschaldeklaration.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkPauschaldeklaration.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkPauschaldeklaration.Properties.Caption = "Pauschaldeklaration für Ausgabe berücksichtigen"
        Me.chkPauschaldeklaration.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkPauschaldeklaration.Size = New System.Drawing.Size(284, 19)
        Me.chkPauschaldeklaration.TabIndex = 58
        Me.chkPauschaldeklaration.Visible = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(12, 86)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(205, 14)
        Me.LabelControl4.TabIndex = 53
        Me.LabelControl4.Text = "Beitragssumme BU-Versicherung"
        '
        'curCalc_EE_BU_FE
        '
        Me.curCalc_EE_BU_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_BU_FE.EditValue = ""
        Me.curCalc_EE_BU_FE.Fehlermeldung = Nothing
        Me.curCalc_EE_BU_FE.HideValueByDisabling = False
        Me.curCalc_EE_BU_FE.IsError = False
        Me.curCalc_EE_BU_FE.IsPflichtfeld = False
        Me.curCalc_EE_BU_FE.IsReadOnly = True
        Me.curCalc_EE_BU_FE.KillValueByDisabling = True
        Me.curCalc_EE_BU_FE.Location = New System.Drawing.Point(400, 81)
        Me.curCalc_EE_BU_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_EE_BU_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_BU_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_BU_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_BU_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_BU_FE.Name = "curCalc_EE_BU_FE"
        Me.curCalc_EE_BU_FE.NullByDisabled = True
        Me.curCalc_EE_BU_FE.NumericFormat = "n2"
        Me.curCalc_EE_BU_FE.Precision = 2
        Me.curCalc_EE_BU_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_BU_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_BU_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_BU_FE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_BU_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_BU_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_BU_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_BU_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_BU_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_BU_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_BU_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_BU_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_BU_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_BU_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_BU_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_BU_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_BU_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_BU_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_BU_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_FE.Properties.AutoHeight = False
        Me.curCalc_EE_BU_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.curCalc_EE_BU_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_BU_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_FE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_BU_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_BU_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_BU_FE.Properties.ReadOnly = True
        Me.curCalc_EE_BU_FE.Round1000 = False
        Me.curCalc_EE_BU_FE.ShowErrorMsg = True
        Me.curCalc_EE_BU_FE.ShowZeroValue = False
        Me.curCalc_EE_BU_FE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_BU_FE.TabIndex = 55
        Me.curCalc_EE_BU_FE.TabStop = False
        '
        'lblCalc_EE_FE
        '
        Me.lblCalc_EE_FE.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_EE_FE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_EE_FE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_EE_FE.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_EE_FE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_EE_FE.Location = New System.Drawing.Point(400, 27)
        Me.lblCalc_EE_FE.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_EE_FE.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_EE_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_EE_FE.Name = "lblCalc_EE_FE"
        Me.lblCalc_EE_FE.Size = New System.Drawing.Size(17, 14)
        Me.lblCalc_EE_FE.TabIndex = 50
        Me.lblCalc_EE_FE.Text = "FE"
        Me.lblCalc_EE_FE.ToolTip = "Feuer"
        '
        'lblBeitragsfreieEinschlüsse
        '
        Me.lblBeitragsfreieEinschlüsse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitragsfreieEinschlüsse.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragsfreieEinschlüsse.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragsfreieEinschlüsse.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBeitragsfreieEinschlüsse.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBeitragsfreieEinschlüsse.Location = New System.Drawing.Point(12, 52)
        Me.lblBeitragsfreieEinschlüsse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragsfreieEinschlüsse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragsfreieEinschlüsse.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblBeitragsfreieEinschlüsse.Name = "lblBeitragsfreieEinschlüsse"
        Me.lblBeitragsfreieEinschlüsse.Size = New System.Drawing.Size(226, 14)
        Me.lblBeitragsfreieEinschlüsse.TabIndex = 44
        Me.lblBeitragsfreieEinschlüsse.Text = "Beitragssumme Inhaltsversicherung"
        '
        'curCalc_EE_FE
        '
        Me.curCalc_EE_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_FE.EditValue = ""
        Me.curCalc_EE_FE.Fehlermeldung = Nothing
        Me.curCalc_EE_FE.HideValueByDisabling = False
        Me.curCalc_EE_FE.IsError = False
        Me.curCalc_EE_FE.IsPflichtfeld = False
        Me.curCalc_EE_FE.IsReadOnly = True
        Me.curCalc_EE_FE.KillValueByDisabling = True
        Me.curCalc_EE_FE.Location = New System.Drawing.Point(400, 47)
        Me.curCalc_EE_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_EE_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_FE.Name = "curCalc_EE_FE"
        Me.curCalc_EE_FE.NullByDisabled = True
        Me.curCalc_EE_FE.NumericFormat = "n2"
        Me.curCalc_EE_FE.Precision = 2
        Me.curCalc_EE_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_FE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
    End Sub


End Class

Imports GeneralToolsLib
Imports System.ComponentModel
Imports System.Drawing
Imports TarifrechnerPKV

Partial Public Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'perNachlassHaftzeit
        '
        Me.perNachlassHaftzeit.Visible = False
        '
        'grp12_Beitragsermittlung
        '
        Me.grp12_Beitragsermittlung.AktivesPanel = False
        Me.grp12_Beitragsermittlung.Appearance.BackColor = GlobalLayout.BACKGROUND_COLOR
        Me.grp12_Beitragsermittlung.Appearance.BorderColor = GlobalLayout.BORDER_COLOR
        Me.grp12_Beitragsermittlung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp12_Beitragsermittlung.Appearance.Options.UseBackColor = True
        Me.grp12_Beitragsermittlung.Appearance.Options.UseBorderColor = True
        Me.grp12_Beitragsermittlung.Appearance.Options.UseFont = True
        Me.grp12_Beitragsermittlung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp12_Beitragsermittlung.AppearanceCaption.ForeColor = GlobalLayout.SELECTED_COLOR
        Me.grp12_Beitragsermittlung.AppearanceCaption.Options.UseFont = True
        Me.grp12_Beitragsermittlung.AppearanceCaption.Options.UseForeColor = True
        Me.grp12_Beitragsermittlung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabel5)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.curJBB_ST)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabelEUR16)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabelEUR17)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabelEUR18)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabelEUR19)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabelEUR25)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabelEUR26)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.curJBB_LW)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabel10)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.curJBB_ED)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.curJNB_ST)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.curJNB_LW)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabel11)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.curJNB_ED)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.lblDauernachlass)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabel7)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.perCalc_RiZ_ST)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabel8)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.perCalc_RiZ_LW)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.GenLabel9)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.perCalc_RiZ_ED)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.LabelControl21)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.LabelControl22)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.LabelControl23)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.LabelControl25)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.unitCalc_DN_ST)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.perCalc_DN_ST)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.unitCalc_DN_LW)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.perCalc_DN_LW)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.unitCalc_DN_ED)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.perCalc_DN_ED)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.unitCalc_SN_ST)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.perCalc_SN_ST)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.unitCalc_SN_LW)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.perCalc_SN_LW)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.unitCalc_SN_ED)
        Me.grp12_Beitragsermittlung.Controls.Add(Me.perCalc_SN_ED)
        Me.grp12_Beitragsermittlung.Enabled = False
        Me.grp12_Beitragsermittlung.Label = "Beitragsermittlung"
        Me.grp12_Beitragsermittlung.Location = New System.Drawing.Point(0, 1306)
        Me.grp12_Beitragsermittlung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp12_Beitragsermittlung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp12_Beitragsermittlung.Margin = New System.Windows.Forms.Padding(5)
        Me.grp12_Beitragsermittlung.Name = "grp12_Beitragsermittlung"
        Me.grp12_Beitragsermittlung.Padding = New System.Windows.Forms.Padding(5)
        Me.grp12_Beitragsermittlung.Size = New System.Drawing.Size(944, 221)
        Me.grp12_Beitragsermittlung.TabIndex = 21
        Me.grp12_Beitragsermittlung.UseDisabledStatePainter = False
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel5.Location = New System.Drawing.Point(12, 87)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(91, 14)
        Me.GenLabel5.TabIndex = 13
        Me.GenLabel5.Text = "Risikozuschlag"
        '
        'curJBB_ST
        '
        Me.curJBB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_ST.EditValue = ""
        Me.curJBB_ST.Fehlermeldung = Nothing
        Me.curJBB_ST.HideValueByDisabling = False
        Me.curJBB_ST.IsError = False
        Me.curJBB_ST.IsPflichtfeld = False
        Me.curJBB_ST.IsReadOnly = True
        Me.curJBB_ST.KillValueByDisabling = True
        Me.curJBB_ST.Location = New System.Drawing.Point(620, 181)
        Me.curJBB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curJBB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_ST.Name = "curJBB_ST"
        Me.curJBB_ST.NullByDisabled = True
        Me.curJBB_ST.NumericFormat = "n2"
        Me.curJBB_ST.Precision = 2
        Me.curJBB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJBB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_ST.Properties.Appearance.Options.UseFont = True
        Me.curJBB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJBB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJBB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_ST.Properties.AutoHeight = False
        Me.curJBB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_ST.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_ST.Properties.ReadOnly = True
        Me.curJBB_ST.Round1000 = False
        Me.curJBB_ST.ShowErrorMsg = True
        Me.curJBB_ST.ShowZeroValue = False
        Me.curJBB_ST.Size = New System.Drawing.Size(90, 25)
        Me.curJBB_ST.TabIndex = 71
        Me.curJBB_ST.TabStop = False
        '
        'GenLabelEUR16
        '
        Me.GenLabelEUR16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR16.Location = New System.Drawing.Point(715, 186)
        Me.GenLabelEUR16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR16.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR16.Name = "GenLabelEUR16"
        Me.GenLabelEUR16.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR16.TabIndex = 72
        Me.GenLabelEUR16.Text = "€"
        '
        'GenLabelEUR17
        '
        Me.GenLabelEUR17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR17.Location = New System.Drawing.Point(715, 153)
        Me.GenLabelEUR17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR17.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR17.Name = "GenLabelEUR17"
        Me.GenLabelEUR17.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR17.TabIndex = 63
        Me.GenLabelEUR17.Text = "€"
        '
        'GenLabelEUR18
        '
        Me.GenLabelEUR18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR18.Location = New System.Drawing.Point(595, 186)
        Me.GenLabelEUR18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR18.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR18.Name = "GenLabelEUR18"
        Me.GenLabelEUR18.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR18.TabIndex = 70
        Me.GenLabelEUR18.Text = "€"
        '
        'GenLabelEUR19
        '
        Me.GenLabelEUR19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR19.Location = New System.Drawing.Point(595, 153)
        Me.GenLabelEUR19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR19.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR19.Name = "GenLabelEUR19"
        Me.GenLabelEUR19.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR19.TabIndex = 61
        Me.GenLabelEUR19.Text = "€"
        '
        'GenLabelEUR25
        '
        Me.GenLabelEUR25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR25.Location = New System.Drawing.Point(475, 186)
        Me.GenLabelEUR25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR25.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR25.Name = "GenLabelEUR25"
        Me.GenLabelEUR25.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR25.TabIndex = 68
        Me.GenLabelEUR25.Text = "€"
        '
        'GenLabelEUR26
        '
        Me.GenLabelEUR26.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR26.Location = New System.Drawing.Point(475, 153)
        Me.GenLabelEUR26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR26.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR26.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR26.Name = "GenLabelEUR26"
        Me.GenLabelEUR26.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR26.TabIndex = 59
        Me.GenLabelEUR26.Text = "€"
        '
        'curJBB_LW
        '
        Me.curJBB_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_LW.EditValue = ""
        Me.curJBB_LW.Fehlermeldung = Nothing
        Me.curJBB_LW.HideValueByDisabling = False
        Me.curJBB_LW.IsError = False
        Me.curJBB_LW.IsPflichtfeld = False
        Me.curJBB_LW.IsReadOnly = True
        Me.curJBB_LW.KillValueByDisabling = True
        Me.curJBB_LW.Location = New System.Drawing.Point(500, 181)
        Me.curJBB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curJBB_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_LW.Name = "curJBB_LW"
        Me.curJBB_LW.NullByDisabled = True
        Me.curJBB_LW.NumericFormat = "n2"
        Me.curJBB_LW.Precision = 2
        Me.curJBB_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJBB_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_LW.Properties.Appearance.Options.UseFont = True
        Me.curJBB_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJBB_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJBB_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_LW.Properties.AutoHeight = False
        Me.curJBB_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_LW.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_LW.Properties.ReadOnly = True
        Me.curJBB_LW.Round1000 = False
        Me.curJBB_LW.ShowErrorMsg = True
        Me.curJBB_LW.ShowZeroValue = False
        Me.curJBB_LW.Size = New System.Drawing.Size(90, 25)
        Me.curJBB_LW.TabIndex = 69
        Me.curJBB_LW.TabStop = False
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel10.Location = New System.Drawing.Point(12, 186)
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(131, 14)
        Me.GenLabel10.TabIndex = 64
        Me.GenLabel10.Text = "Jahresbruttobeitrag"
        '
        'curJBB_ED
        '
        Me.curJBB_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_ED.EditValue = ""
        Me.curJBB_ED.Fehlermeldung = Nothing
        Me.curJBB_ED.HideValueByDisabling = False
        Me.curJBB_ED.IsError = False
        Me.curJBB_ED.IsPflichtfeld = False
        Me.curJBB_ED.IsReadOnly = True
        Me.curJBB_ED.KillValueByDisabling = True
        Me.curJBB_ED.Location = New System.Drawing.Point(380, 181)
        Me.curJBB_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curJBB_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_ED.Name = "curJBB_ED"
        Me.curJBB_ED.NullByDisabled = True
        Me.curJBB_ED.NumericFormat = "n2"
        Me.curJBB_ED.Precision = 2
        Me.curJBB_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJBB_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ED.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_ED.Properties.Appearance.Options.UseFont = True
        Me.curJBB_ED.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJBB_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJBB_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_ED.Properties.AutoHeight = False
        Me.curJBB_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_ED.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_ED.Properties.ReadOnly = True
        Me.curJBB_ED.Round1000 = False
        Me.curJBB_ED.ShowErrorMsg = True
        Me.curJBB_ED.ShowZeroValue = False
        Me.curJBB_ED.Size = New System.Drawing.Size(90, 25)
        Me.curJBB_ED.TabIndex = 67
        Me.curJBB_ED.TabStop = False
        '
        'curJNB_ST
        '
        Me.curJNB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJNB_ST.EditValue = ""
        Me.curJNB_ST.Fehlermeldung = Nothing
        Me.curJNB_ST.HideValueByDisabling = False
        Me.curJNB_ST.IsError = False
        Me.curJNB_ST.IsPflichtfeld = False
        Me.curJNB_ST.IsReadOnly = True
        Me.curJNB_ST.KillValueByDisabling = True
        Me.curJNB_ST.Location = New System.Drawing.Point(620, 148)
        Me.curJNB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curJNB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJNB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJNB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJNB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJNB_ST.Name = "curJNB_ST"
        Me.curJNB_ST.NullByDisabled = True
        Me.curJNB_ST.NumericFormat = "n2"
        Me.curJNB_ST.Precision = 2
        Me.curJNB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJNB_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJNB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJNB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curJNB_ST.Properties.Appearance.Options.UseFont = True
        Me.curJNB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curJNB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curJNB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJNB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJNB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJNB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJNB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJNB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJNB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJNB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJNB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJNB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJNB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJNB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJNB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJNB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJNB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJNB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJNB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJNB_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJNB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJNB_ST.Properties.AutoHeight = False
        Me.curJNB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJNB_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curJNB_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJNB_ST.Properties.EditFormat.FormatString = "c2"
        Me.curJNB_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJNB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJNB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJNB_ST.Properties.ReadOnly = True
        Me.curJNB_ST.Round1000 = False
        Me.curJNB_ST.ShowErrorMsg = True
        Me.curJNB_ST.ShowZeroValue = False
        Me.curJNB_ST.Size = New System.Drawing.Size(90, 25)
        Me.curJNB_ST.TabIndex = 62
        Me.curJNB_ST.TabStop = False
        '
        'curJNB_LW
        '
        Me.curJNB_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJNB_LW.EditValue = ""
        Me.curJNB_LW.Fehlermeldung = Nothing
        Me.curJNB_LW.HideValueByDisabling = False
        Me.curJNB_LW.IsError = False
        Me.curJNB_LW.IsPflichtfeld = False
        Me.curJNB_LW.IsReadOnly = True
        Me.curJNB_LW.KillValueByDisabling = True
        Me.curJNB_LW.Location = New System.Drawing.Point(500, 148)
        Me.curJNB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curJNB_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJNB_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJNB_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJNB_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJNB_LW.Name = "curJNB_LW"
        Me.curJNB_LW.NullByDisabled = True
        Me.curJNB_LW.NumericFormat = "n2"
        Me.curJNB_LW.Precision = 2
        Me.curJNB_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJNB_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJNB_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJNB_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curJNB_LW.Properties.Appearance.Options.UseFont = True
        Me.curJNB_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curJNB_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curJNB_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJNB_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJNB_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJNB_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJNB_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJNB_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJNB_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJNB_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJNB_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJNB_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJNB_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJNB_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJNB_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJNB_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJNB_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJNB_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
    End Sub

End Class

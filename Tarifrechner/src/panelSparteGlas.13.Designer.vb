Partial Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGlas))
        Me.curEinschluss9.IsPflichtfeld = False
        Me.curEinschluss9.IsReadOnly = True
        Me.curEinschluss9.KillValueByDisabling = True
        Me.curEinschluss9.Location = New System.Drawing.Point(815, 330)
        Me.curEinschluss9.Margin = New System.Windows.Forms.Padding(4)
        Me.curEinschluss9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curEinschluss9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschluss9.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curEinschluss9.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curEinschluss9.Name = "curEinschluss9"
        Me.curEinschluss9.NullByDisabled = True
        Me.curEinschluss9.NumericFormat = "n2"
        Me.curEinschluss9.Precision = 2
        Me.curEinschluss9.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curEinschluss9.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curEinschluss9.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss9.Properties.Appearance.Options.UseBackColor = True
        Me.curEinschluss9.Properties.Appearance.Options.UseFont = True
        Me.curEinschluss9.Properties.Appearance.Options.UseForeColor = True
        Me.curEinschluss9.Properties.Appearance.Options.UseTextOptions = True
        Me.curEinschluss9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschluss9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curEinschluss9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curEinschluss9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curEinschluss9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curEinschluss9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curEinschluss9.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschluss9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss9.Properties.AppearanceFocused.Options.UseFont = True
        Me.curEinschluss9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curEinschluss9.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curEinschluss9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss9.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss9.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curEinschluss9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curEinschluss9.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curEinschluss9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curEinschluss9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschluss9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschluss9.Properties.AutoHeight = False
        Me.curEinschluss9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curEinschluss9.Properties.DisplayFormat.FormatString = "c2"
        Me.curEinschluss9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschluss9.Properties.EditFormat.FormatString = "c2"
        Me.curEinschluss9.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschluss9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curEinschluss9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curEinschluss9.Properties.ReadOnly = True
        Me.curEinschluss9.Round1000 = False
        Me.curEinschluss9.ShowErrorMsg = True
        Me.curEinschluss9.ShowZeroValue = False
        Me.curEinschluss9.Size = New System.Drawing.Size(90, 25)
        Me.curEinschluss9.TabIndex = 48
        Me.curEinschluss9.TabStop = False
        Me.bsEinschluss9.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschluss9.EditValue = ""
        Me.bsEinschluss9.Fehlermeldung = Nothing
        Me.bsEinschluss9.HideValueByDisabling = False
        Me.bsEinschluss9.IsError = False
        Me.bsEinschluss9.IsPflichtfeld = False
        Me.bsEinschluss9.IsReadOnly = True
        Me.bsEinschluss9.KillValueByDisabling = True
        Me.bsEinschluss9.Location = New System.Drawing.Point(690, 330)
        Me.bsEinschluss9.Margin = New System.Windows.Forms.Padding(4)
        Me.bsEinschluss9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsEinschluss9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschluss9.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsEinschluss9.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsEinschluss9.Name = "bsEinschluss9"
        Me.bsEinschluss9.NullByDisabled = True
        Me.bsEinschluss9.NumericFormat = "n2"
        Me.bsEinschluss9.Precision = 2
        Me.bsEinschluss9.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsEinschluss9.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsEinschluss9.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss9.Properties.Appearance.Options.UseBackColor = True
        Me.bsEinschluss9.Properties.Appearance.Options.UseFont = True
        Me.bsEinschluss9.Properties.Appearance.Options.UseForeColor = True
        Me.bsEinschluss9.Properties.Appearance.Options.UseTextOptions = True
        Me.bsEinschluss9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschluss9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsEinschluss9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsEinschluss9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsEinschluss9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsEinschluss9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsEinschluss9.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschluss9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss9.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsEinschluss9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsEinschluss9.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsEinschluss9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss9.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss9.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsEinschluss9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsEinschluss9.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsEinschluss9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsEinschluss9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschluss9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschluss9.Properties.AutoHeight = False
        Me.bsEinschluss9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsEinschluss9.Properties.DisplayFormat.FormatString = "c2"
        Me.bsEinschluss9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschluss9.Properties.EditFormat.FormatString = "c2"
        Me.bsEinschluss9.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschluss9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsEinschluss9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsEinschluss9.Properties.ReadOnly = True
        Me.bsEinschluss9.Round1000 = False
        Me.bsEinschluss9.ShowErrorMsg = True
        Me.bsEinschluss9.ShowZeroValue = False
        Me.bsEinschluss9.Size = New System.Drawing.Size(80, 25)
        Me.bsEinschluss9.TabIndex = 46
        Me.bsEinschluss9.TabStop = False
        Me.unitEinschluss9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitEinschluss9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitEinschluss9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitEinschluss9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitEinschluss9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitEinschluss9.Location = New System.Drawing.Point(774, 336)
        Me.unitEinschluss9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitEinschluss9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitEinschluss9.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitEinschluss9.Name = "unitEinschluss9"
        Me.unitEinschluss9.Size = New System.Drawing.Size(13, 14)
        Me.unitEinschluss9.TabIndex = 47
        Me.unitEinschluss9.Text = "%"
        Me.grpGlasIII.AktivesPanel = False
        Me.grpGlasIII.Appearance.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpGlasIII.Appearance.BorderColor = Global.Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpGlasIII.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlasIII.Appearance.Options.UseBackColor = True
        Me.grpGlasIII.Appearance.Options.UseBorderColor = True
        Me.grpGlasIII.Appearance.Options.UseFont = True
        Me.grpGlasIII.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlasIII.AppearanceCaption.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpGlasIII.AppearanceCaption.Options.UseFont = True
        Me.grpGlasIII.AppearanceCaption.Options.UseForeColor = True
        Me.grpGlasIII.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGlasIII.Controls.Add(Me.GenLabelEUR30)
        Me.grpGlasIII.Controls.Add(Me.GenLabelEUR29)
        Me.grpGlasIII.Controls.Add(Me.chkGlasSonnenkollektoren)
        Me.grpGlasIII.Controls.Add(Me.bsEinschlussSonnenkollektoren)
        Me.grpGlasIII.Controls.Add(Me.curErhoehungSonnenkollektoren)
        Me.grpGlasIII.Controls.Add(Me.curEinschlussSonnenkollektoren)
        Me.grpGlasIII.Controls.Add(Me.unitEinschlussSonnenkollektoren)
        Me.grpGlasIII.Controls.Add(Me.lblEntschaediungsgrenze)
        Me.grpGlasIII.Controls.Add(Me.lblGlasEinschlussBeitrag2)
        Me.grpGlasIII.Controls.Add(Me.lblGlasEinschlussBS2)
        Me.grpGlasIII.FireScrollEventOnMouseWheel = True
        Me.grpGlasIII.Label = "Besondere Einschlüsse zur Glasversicherung"
        Me.grpGlasIII.Location = New System.Drawing.Point(0, 660)
        Me.grpGlasIII.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGlasIII.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGlasIII.Margin = New System.Windows.Forms.Padding(4)
        Me.grpGlasIII.Name = "grpGlasIII"
        Me.grpGlasIII.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGlasIII.Size = New System.Drawing.Size(944, 97)
        Me.grpGlasIII.TabIndex = 2
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR30.Location = New System.Drawing.Point(909, 62)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR30.TabIndex = 59
        Me.GenLabelEUR30.Text = "€"
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR29.Location = New System.Drawing.Point(649, 62)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR29.TabIndex = 58
        Me.GenLabelEUR29.Text = "€"
        Me.grpGlasIV.AktivesPanel = False
        Me.grpGlasIV.Appearance.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpGlasIV.Appearance.BorderColor = Global.Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpGlasIV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlasIV.Appearance.Options.UseBackColor = True
        Me.grpGlasIV.Appearance.Options.UseBorderColor = True
        Me.grpGlasIV.Appearance.Options.UseFont = True
        Me.grpGlasIV.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlasIV.AppearanceCaption.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpGlasIV.AppearanceCaption.Options.UseFont = True
        Me.grpGlasIV.AppearanceCaption.Options.UseForeColor = True
        Me.grpGlasIV.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGlasIV.Controls.Add(Me.PictureBox26)
        Me.grpGlasIV.Controls.Add(Me.GenLabelEUR34)
        Me.grpGlasIV.Controls.Add(Me.GenLabelEUR33)
        Me.grpGlasIV.Controls.Add(Me.GenLabelEUR32)
        Me.grpGlasIV.Controls.Add(Me.GenLabelEUR31)
        Me.grpGlasIV.Controls.Add(Me.chkGlasWerbeanlagen)
        Me.grpGlasIV.Controls.Add(Me.bsEinschlussWerbeanlagen)
        Me.grpGlasIV.Controls.Add(Me.curErhoehungWerbeanlagen)
        Me.grpGlasIV.Controls.Add(Me.lblGlasSonderkosten)
        Me.grpGlasIV.Controls.Add(Me.curEinschlussWerbeanlagen)
        Me.grpGlasIV.Controls.Add(Me.lblGlasSonderkostenBeitrag)
        Me.grpGlasIV.Controls.Add(Me.unitEinschlussWerbeanlagen)
        Me.grpGlasIV.Controls.Add(Me.lblGlasSonderkostenErhoehung)
        Me.grpGlasIV.Controls.Add(Me.lblErhoehungWerbeanlagen)
        Me.grpGlasIV.Controls.Add(Me.lblEinschlussWerbeanlagenBeitrag)
        Me.grpGlasIV.Controls.Add(Me.curGlasSonderkostenBeitrag)
        Me.grpGlasIV.Controls.Add(Me.unitGlasSonderkosten)
        Me.grpGlasIV.Controls.Add(Me.lblEinschlussWerbeanlagen)
        Me.grpGlasIV.Controls.Add(Me.curGlasSonderkostenErhoehung)
        Me.grpGlasIV.Controls.Add(Me.chkGlasSonderkosten)
        Me.grpGlasIV.Controls.Add(Me.bsGlasSonderkosten)
        Me.grpGlasIV.FireScrollEventOnMouseWheel = True
        Me.grpGlasIV.Label = "Werbeanlagen"
        Me.grpGlasIV.Location = New System.Drawing.Point(0, 765)
        Me.grpGlasIV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGlasIV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGlasIV.Margin = New System.Windows.Forms.Padding(4)
        Me.grpGlasIV.Name = "grpGlasIV"
        Me.grpGlasIV.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGlasIV.Size = New System.Drawing.Size(944, 166)
        Me.grpGlasIV.TabIndex = 3
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(361, 61)
        Me.PictureBox26.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox26.TabIndex = 460
        Me.PictureBox26.TabStop = False
        Me.GenLabelEUR34.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR34.Location = New System.Drawing.Point(909, 131)
        Me.GenLabelEUR34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR34.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR34.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR34.Name = "GenLabelEUR34"
        Me.GenLabelEUR34.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR34.TabIndex = 62
        Me.GenLabelEUR34.Text = "€"
        Me.GenLabelEUR33.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR33.Location = New System.Drawing.Point(909, 62)
        Me.GenLabelEUR33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR33.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR33.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR33.Name = "GenLabelEUR33"
        Me.GenLabelEUR33.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR33.TabIndex = 61
        Me.GenLabelEUR33.Text = "€"
        Me.GenLabelEUR32.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR32.Location = New System.Drawing.Point(649, 131)
        Me.GenLabelEUR32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR32.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR32.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR32.Name = "GenLabelEUR32"
        Me.GenLabelEUR32.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR32.TabIndex = 60
        Me.GenLabelEUR32.Text = "€"
        Me.GenLabelEUR31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR31.Location = New System.Drawing.Point(649, 62)
        Me.GenLabelEUR31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR31.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR31.Name = "GenLabelEUR31"
        Me.GenLabelEUR31.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR31.TabIndex = 59
        Me.GenLabelEUR31.Text = "€"
        Me.grpGlasV.AktivesPanel = False
        Me.grpGlasV.Appearance.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpGlasV.Appearance.BorderColor = Global.Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpGlasV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlasV.Appearance.Options.UseBackColor = True
        Me.grpGlasV.Appearance.Options.UseBorderColor = True
        Me.grpGlasV.Appearance.Options.UseFont = True
        Me.grpGlasV.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlasV.AppearanceCaption.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpGlasV.AppearanceCaption.Options.UseFont = True
        Me.grpGlasV.AppearanceCaption.Options.UseForeColor = True
        Me.grpGlasV.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGlasV.Controls.Add(Me.GenLabelEUR35)
        Me.grpGlasV.Controls.Add(Me.lblGlasSBBetrag)
        Me.grpGlasV.Controls.Add(Me.cmbGlasSB)
        Me.grpGlasV.Controls.Add(Me.perGlasSB)
        Me.grpGlasV.Controls.Add(Me.curGlasSBBetrag)
        Me.grpGlasV.Controls.Add(Me.unitGlasSB)
        Me.grpGlasV.Controls.Add(Me.lblGlasSB)
        Me.grpGlasV.Controls.Add(Me.lblGlasSelbstbehalt)
        Me.grpGlasV.FireScrollEventOnMouseWheel = True
        Me.grpGlasV.Label = "Selbstbehaltvariante"
        Me.grpGlasV.Location = New System.Drawing.Point(0, 939)
        Me.grpGlasV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGlasV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGlasV.Margin = New System.Windows.Forms.Padding(4)
        Me.grpGlasV.Name = "grpGlasV"
        Me.grpGlasV.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGlasV.Size = New System.Drawing.Size(944, 97)
        Me.grpGlasV.TabIndex = 4
        Me.GenLabelEUR35.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR35.Location = New System.Drawing.Point(909, 62)
        Me.GenLabelEUR35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR35.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR35.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR35.Name = "GenLabelEUR35"
        Me.GenLabelEUR35.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR35.TabIndex = 63
        Me.GenLabelEUR35.Text = "€"
        Me.lblGlasSBBetrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasSBBetrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasSBBetrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasSBBetrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGlasSBBetrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasSBBetrag.Location = New System.Drawing.Point(815, 37)
        Me.lblGlasSBBetrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasSBBetrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasSBBetrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasSBBetrag.Name = "lblGlasSBBetrag"
        Me.lblGlasSBBetrag.Size = New System.Drawing.Size(42, 14)
        Me.lblGlasSBBetrag.TabIndex = 5
        Me.lblGlasSBBetrag.Text = "Betrag"
        Me.cmbGlasSB.Fehlermeldung = Nothing
        Me.cmbGlasSB.IsError = False
        Me.cmbGlasSB.IsPflichtfeld = False
        Me.cmbGlasSB.IsReadOnly = False
        Me.cmbGlasSB.Location = New System.Drawing.Point(300, 57)
        Me.cmbGlasSB.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbGlasSB.Name = "cmbGlasSB"
        Me.cmbGlasSB.OnlyListentries = True
        Me.cmbGlasSB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGlasSB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbGlasSB.Properties.Appearance.Options.UseFont = True
        Me.cmbGlasSB.Properties.Appearance.Options.UseForeColor = True
        Me.cmbGlasSB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbGlasSB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGlasSB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbGlasSB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbGlasSB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbGlasSB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbGlasSB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbGlasSB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGlasSB.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGlasSB.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbGlasSB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGlasSB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbGlasSB.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbGlasSB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbGlasSB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbGlasSB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGlasSB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbGlasSB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbGlasSB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbGlasSB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbGlasSB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbGlasSB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGlasSB.Properties.AutoHeight = False
        Me.cmbGlasSB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbGlasSB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGlasSB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbGlasSB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbGlasSB.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbGlasSB.ShowErrorMsg = True
        Me.cmbGlasSB.Size = New System.Drawing.Size(120, 25)
        Me.cmbGlasSB.TabIndex = 1
        Me.cmbGlasSB.Tag = "Save"
        Me.perGlasSB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perGlasSB.EditValue = ""
        Me.perGlasSB.Fehlermeldung = Nothing
        Me.perGlasSB.HideValueByDisabling = False
        Me.perGlasSB.IsError = False
        Me.perGlasSB.IsPflichtfeld = False
        Me.perGlasSB.IsReadOnly = True
        Me.perGlasSB.KillValueByDisabling = True
        Me.perGlasSB.Location = New System.Drawing.Point(565, 57)
        Me.perGlasSB.Margin = New System.Windows.Forms.Padding(4)
        Me.perGlasSB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perGlasSB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perGlasSB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perGlasSB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perGlasSB.Name = "perGlasSB"
        Me.perGlasSB.NullByDisabled = True
        Me.perGlasSB.NumericFormat = "n0"
        Me.perGlasSB.Precision = 0
        Me.perGlasSB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perGlasSB.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perGlasSB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perGlasSB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perGlasSB.Properties.Appearance.Options.UseBackColor = True
        Me.perGlasSB.Properties.Appearance.Options.UseFont = True
        Me.perGlasSB.Properties.Appearance.Options.UseForeColor = True
        Me.perGlasSB.Properties.Appearance.Options.UseTextOptions = True
        Me.perGlasSB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perGlasSB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perGlasSB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perGlasSB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perGlasSB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perGlasSB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perGlasSB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perGlasSB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perGlasSB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perGlasSB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perGlasSB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perGlasSB.Properties.AppearanceFocused.Options.UseFont = True
        Me.perGlasSB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perGlasSB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perGlasSB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perGlasSB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perGlasSB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perGlasSB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perGlasSB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perGlasSB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perGlasSB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perGlasSB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perGlasSB.Properties.AutoHeight = False
        Me.perGlasSB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perGlasSB.Properties.DisplayFormat.FormatString = "n2"
        Me.perGlasSB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perGlasSB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perGlasSB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perGlasSB.Properties.ReadOnly = True
        Me.perGlasSB.Round1000 = False
        Me.perGlasSB.ShowErrorMsg = True
        Me.perGlasSB.ShowZeroValue = False
        Me.perGlasSB.Size = New System.Drawing.Size(80, 25)
        Me.perGlasSB.TabIndex = 3
        Me.perGlasSB.TabStop = False
        Me.curGlasSBBetrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSBBetrag.EditValue = ""
        Me.curGlasSBBetrag.Fehlermeldung = Nothing
        Me.curGlasSBBetrag.HideValueByDisabling = False
        Me.curGlasSBBetrag.IsError = False
        Me.curGlasSBBetrag.IsPflichtfeld = False
        Me.curGlasSBBetrag.IsReadOnly = True
        Me.curGlasSBBetrag.KillValueByDisabling = True
        Me.curGlasSBBetrag.Location = New System.Drawing.Point(815, 57)
        Me.curGlasSBBetrag.Margin = New System.Windows.Forms.Padding(4)
        Me.curGlasSBBetrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curGlasSBBetrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSBBetrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGlasSBBetrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curGlasSBBetrag.Name = "curGlasSBBetrag"
        Me.curGlasSBBetrag.NullByDisabled = True
        Me.curGlasSBBetrag.NumericFormat = "n2"
        Me.curGlasSBBetrag.Precision = 2
        Me.curGlasSBBetrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGlasSBBetrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curGlasSBBetrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSBBetrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGlasSBBetrag.Properties.Appearance.Options.UseBackColor = True
        Me.curGlasSBBetrag.Properties.Appearance.Options.UseFont = True
        Me.curGlasSBBetrag.Properties.Appearance.Options.UseForeColor = True
        Me.curGlasSBBetrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curGlasSBBetrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGlasSBBetrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
    End Sub

End Class

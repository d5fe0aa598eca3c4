Partial Class panelGebäudeGlas
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeGlas))
        Me.chkGlasSonderkosten.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasSonderkosten.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkGlasSonderkosten.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkGlasSonderkosten.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkGlasSonderkosten.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkGlasSonderkosten.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasSonderkosten.Properties.AutoWidth = True
        Me.chkGlasSonderkosten.Properties.Caption = "Sonderkosten für Gerüste, Kräne, Beseitigung von Hindernissen"
        Me.chkGlasSonderkosten.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGlasSonderkosten.Size = New System.Drawing.Size(426, 19)
        Me.chkGlasSonderkosten.TabIndex = 11
        Me.chkGlasSonderkosten.Tag = "Save"
        '
        'grp03BesEinschluesse
        '
        Me.grp03BesEinschluesse.AktivesPanel = False
        Me.grp03BesEinschluesse.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp03BesEinschluesse.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp03BesEinschluesse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03BesEinschluesse.Appearance.Options.UseBackColor = True
        Me.grp03BesEinschluesse.Appearance.Options.UseBorderColor = True
        Me.grp03BesEinschluesse.Appearance.Options.UseFont = True
        Me.grp03BesEinschluesse.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03BesEinschluesse.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp03BesEinschluesse.AppearanceCaption.Options.UseFont = True
        Me.grp03BesEinschluesse.AppearanceCaption.Options.UseForeColor = True
        Me.grp03BesEinschluesse.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp03BesEinschluesse.Controls.Add(Me.GenLabelEUR30)
        Me.grp03BesEinschluesse.Controls.Add(Me.GenLabelEUR29)
        Me.grp03BesEinschluesse.Controls.Add(Me.chkGlasSonnenkollektoren)
        Me.grp03BesEinschluesse.Controls.Add(Me.bsEinschlussSonnenkollektoren)
        Me.grp03BesEinschluesse.Controls.Add(Me.curErhoehungSonnenkollektoren)
        Me.grp03BesEinschluesse.Controls.Add(Me.curEinschlussSonnenkollektoren)
        Me.grp03BesEinschluesse.Controls.Add(Me.unitEinschlussSonnenkollektoren)
        Me.grp03BesEinschluesse.Controls.Add(Me.lblEntschaediungsgrenze)
        Me.grp03BesEinschluesse.Controls.Add(Me.lblGlasEinschlussBeitrag2)
        Me.grp03BesEinschluesse.Controls.Add(Me.lblGlasEinschlussBS2)
        Me.grp03BesEinschluesse.FireScrollEventOnMouseWheel = True
        Me.grp03BesEinschluesse.Label = "Besondere Einschlüsse (gem. Ziffer 6.2.3)"
        Me.grp03BesEinschluesse.Location = New System.Drawing.Point(0, 417)
        Me.grp03BesEinschluesse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03BesEinschluesse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03BesEinschluesse.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03BesEinschluesse.Name = "grp03BesEinschluesse"
        Me.grp03BesEinschluesse.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03BesEinschluesse.Size = New System.Drawing.Size(910, 97)
        Me.grp03BesEinschluesse.TabIndex = 2
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR30.Location = New System.Drawing.Point(877, 62)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR30.TabIndex = 59
        Me.GenLabelEUR30.Text = "€"
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR29.Location = New System.Drawing.Point(634, 62)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR29.TabIndex = 58
        Me.GenLabelEUR29.Text = "€"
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
        Me.chkGlasSonnenkollektoren.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGlasSonnenkollektoren.Size = New System.Drawing.Size(357, 19)
        Me.chkGlasSonnenkollektoren.TabIndex = 0
        Me.chkGlasSonnenkollektoren.Tag = "Save"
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
        Me.bsEinschlussSonnenkollektoren.Location = New System.Drawing.Point(675, 57)
        Me.bsEinschlussSonnenkollektoren.Margin = New System.Windows.Forms.Padding(4)
        Me.bsEinschlussSonnenkollektoren.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsEinschlussSonnenkollektoren.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschlussSonnenkollektoren.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsEinschlussSonnenkollektoren.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsEinschlussSonnenkollektoren.Name = "bsEinschlussSonnenkollektoren"
        Me.bsEinschlussSonnenkollektoren.NullByDisabled = True
        Me.bsEinschlussSonnenkollektoren.NumericFormat = "n2"
        Me.bsEinschlussSonnenkollektoren.Precision = CType(2, Short)
        Me.bsEinschlussSonnenkollektoren.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.Options.UseBackColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.Options.UseFont = True
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.Options.UseForeColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.Options.UseTextOptions = True
        Me.bsEinschlussSonnenkollektoren.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschlussSonnenkollektoren.Properties.AutoHeight = False
        Me.bsEinschlussSonnenkollektoren.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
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
        'curErhoehungSonnenkollektoren
        '
        Me.curErhoehungSonnenkollektoren.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehungSonnenkollektoren.EditValue = ""
        Me.curErhoehungSonnenkollektoren.Enabled = False
        Me.curErhoehungSonnenkollektoren.Fehlermeldung = Nothing
        Me.curErhoehungSonnenkollektoren.HideValueByDisabling = True
        Me.curErhoehungSonnenkollektoren.IsError = False
        Me.curErhoehungSonnenkollektoren.IsPflichtfeld = False
        Me.curErhoehungSonnenkollektoren.IsReadOnly = False
        Me.curErhoehungSonnenkollektoren.KillValueByDisabling = False
        Me.curErhoehungSonnenkollektoren.Location = New System.Drawing.Point(550, 57)
        Me.curErhoehungSonnenkollektoren.Margin = New System.Windows.Forms.Padding(4)
        Me.curErhoehungSonnenkollektoren.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curErhoehungSonnenkollektoren.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehungSonnenkollektoren.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curErhoehungSonnenkollektoren.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curErhoehungSonnenkollektoren.Name = "curErhoehungSonnenkollektoren"
        Me.curErhoehungSonnenkollektoren.NullByDisabled = True
        Me.curErhoehungSonnenkollektoren.NumericFormat = "n0"
        Me.curErhoehungSonnenkollektoren.Precision = CType(0, Short)
        Me.curErhoehungSonnenkollektoren.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.Options.UseFont = True
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.Options.UseForeColor = True
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.Options.UseTextOptions = True
        Me.curErhoehungSonnenkollektoren.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curErhoehungSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehungSonnenkollektoren.Properties.AutoHeight = False
        Me.curErhoehungSonnenkollektoren.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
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
        'curEinschlussSonnenkollektoren
        '
        Me.curEinschlussSonnenkollektoren.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschlussSonnenkollektoren.EditValue = ""
        Me.curEinschlussSonnenkollektoren.Fehlermeldung = Nothing
        Me.curEinschlussSonnenkollektoren.HideValueByDisabling = False
        Me.curEinschlussSonnenkollektoren.IsError = False
        Me.curEinschlussSonnenkollektoren.IsPflichtfeld = False
        Me.curEinschlussSonnenkollektoren.IsReadOnly = True
        Me.curEinschlussSonnenkollektoren.KillValueByDisabling = True
        Me.curEinschlussSonnenkollektoren.Location = New System.Drawing.Point(793, 57)
        Me.curEinschlussSonnenkollektoren.Margin = New System.Windows.Forms.Padding(4)
        Me.curEinschlussSonnenkollektoren.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curEinschlussSonnenkollektoren.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschlussSonnenkollektoren.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curEinschlussSonnenkollektoren.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curEinschlussSonnenkollektoren.Name = "curEinschlussSonnenkollektoren"
        Me.curEinschlussSonnenkollektoren.NullByDisabled = True
        Me.curEinschlussSonnenkollektoren.NumericFormat = "n2"
        Me.curEinschlussSonnenkollektoren.Precision = CType(2, Short)
        Me.curEinschlussSonnenkollektoren.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curEinschlussSonnenkollektoren.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curEinschlussSonnenkollektoren.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschlussSonnenkollektoren.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curEinschlussSonnenkollektoren.Properties.Appearance.Options.UseBackColor = True
        Me.curEinschlussSonnenkollektoren.Properties.Appearance.Options.UseFont = True
        Me.curEinschlussSonnenkollektoren.Properties.Appearance.Options.UseForeColor = True
        Me.curEinschlussSonnenkollektoren.Properties.Appearance.Options.UseTextOptions = True
        Me.curEinschlussSonnenkollektoren.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceFocused.Options.UseFont = True
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschlussSonnenkollektoren.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschlussSonnenkollektoren.Properties.AutoHeight = False
        Me.curEinschlussSonnenkollektoren.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curEinschlussSonnenkollektoren.Properties.DisplayFormat.FormatString = "c2"
        Me.curEinschlussSonnenkollektoren.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschlussSonnenkollektoren.Properties.EditFormat.FormatString = "c2"
        Me.curEinschlussSonnenkollektoren.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschlussSonnenkollektoren.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curEinschlussSonnenkollektoren.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curEinschlussSonnenkollektoren.Properties.ReadOnly = True
        Me.curEinschlussSonnenkollektoren.Round1000 = False
        Me.curEinschlussSonnenkollektoren.ShowErrorMsg = True
        Me.curEinschlussSonnenkollektoren.ShowZeroValue = False
        Me.curEinschlussSonnenkollektoren.Size = New System.Drawing.Size(80, 25)
        Me.curEinschlussSonnenkollektoren.TabIndex = 8
        Me.curEinschlussSonnenkollektoren.TabStop = False
        '
        'unitEinschlussSonnenkollektoren
        '
        Me.unitEinschlussSonnenkollektoren.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitEinschlussSonnenkollektoren.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitEinschlussSonnenkollektoren.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitEinschlussSonnenkollektoren.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitEinschlussSonnenkollektoren.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitEinschlussSonnenkollektoren.Location = New System.Drawing.Point(759, 62)
        Me.unitEinschlussSonnenkollektoren.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitEinschlussSonnenkollektoren.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitEinschlussSonnenkollektoren.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitEinschlussSonnenkollektoren.Name = "unitEinschlussSonnenkollektoren"
        Me.unitEinschlussSonnenkollektoren.Size = New System.Drawing.Size(13, 14)
        Me.unitEinschlussSonnenkollektoren.TabIndex = 6
        Me.unitEinschlussSonnenkollektoren.Text = "%"
        '
        'lblEntschaediungsgrenze
        '
        Me.lblEntschaediungsgrenze.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblEntschaediungsgrenze.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEntschaediungsgrenze.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEntschaediungsgrenze.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEntschaediungsgrenze.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEntschaediungsgrenze.Location = New System.Drawing.Point(550, 37)
        Me.lblEntschaediungsgrenze.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblEntschaediungsgrenze.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEntschaediungsgrenze.Margin = New System.Windows.Forms.Padding(4)
        Me.lblEntschaediungsgrenze.Name = "lblEntschaediungsgrenze"
        Me.lblEntschaediungsgrenze.Size = New System.Drawing.Size(24, 14)
        Me.lblEntschaediungsgrenze.TabIndex = 2
        Me.lblEntschaediungsgrenze.Text = "VSe"
        '
        'lblGlasEinschlussBeitrag2
        '
        Me.lblGlasEinschlussBeitrag2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasEinschlussBeitrag2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasEinschlussBeitrag2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasEinschlussBeitrag2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGlasEinschlussBeitrag2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasEinschlussBeitrag2.Location = New System.Drawing.Point(793, 37)
        Me.lblGlasEinschlussBeitrag2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasEinschlussBeitrag2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasEinschlussBeitrag2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasEinschlussBeitrag2.Name = "lblGlasEinschlussBeitrag2"
        Me.lblGlasEinschlussBeitrag2.Size = New System.Drawing.Size(45, 14)
        Me.lblGlasEinschlussBeitrag2.TabIndex = 7
        Me.lblGlasEinschlussBeitrag2.Text = "Beitrag"
        '
        'lblGlasEinschlussBS2
        '
        Me.lblGlasEinschlussBS2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasEinschlussBS2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasEinschlussBS2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasEinschlussBS2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGlasEinschlussBS2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasEinschlussBS2.Location = New System.Drawing.Point(675, 37)
        Me.lblGlasEinschlussBS2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasEinschlussBS2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasEinschlussBS2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasEinschlussBS2.Name = "lblGlasEinschlussBS2"
        Me.lblGlasEinschlussBS2.Size = New System.Drawing.Size(79, 14)
        Me.lblGlasEinschlussBS2.TabIndex = 4
        Me.lblGlasEinschlussBS2.Text = "Beitragssatz"
        '
        'grp02ZusEinschluesse
        '
        Me.grp02ZusEinschluesse.AktivesPanel = False
        Me.grp02ZusEinschluesse.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp02ZusEinschluesse.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp02ZusEinschluesse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp02ZusEinschluesse.Appearance.Options.UseBackColor = True
        Me.grp02ZusEinschluesse.Appearance.Options.UseBorderColor = True
        Me.grp02ZusEinschluesse.Appearance.Options.UseFont = True
        Me.grp02ZusEinschluesse.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp02ZusEinschluesse.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp02ZusEinschluesse.AppearanceCaption.Options.UseFont = True
        Me.grp02ZusEinschluesse.AppearanceCaption.Options.UseForeColor = True
        Me.grp02ZusEinschluesse.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp02ZusEinschluesse.Controls.Add(Me.info02ZusEinschluesse)
        Me.grp02ZusEinschluesse.Controls.Add(Me.GenLabelEUR23)
        Me.grp02ZusEinschluesse.Controls.Add(Me.GenLabelEUR22)
        Me.grp02ZusEinschluesse.Controls.Add(Me.GenLabelEUR21)
        Me.grp02ZusEinschluesse.Controls.Add(Me.GenLabelEUR20)
        Me.grp02ZusEinschluesse.Controls.Add(Me.GenLabelEUR14)
        Me.grp02ZusEinschluesse.Controls.Add(Me.GenLabelEUR13)
        Me.grp02ZusEinschluesse.Controls.Add(Me.GenLabelEUR12)
        Me.grp02ZusEinschluesse.Controls.Add(Me.GenLabelEUR11)
        Me.grp02ZusEinschluesse.Controls.Add(Me.lblGlasEinschlussGrenze)
        Me.grp02ZusEinschluesse.Controls.Add(Me.lblGlasEinschlussBeitrag)
        Me.grp02ZusEinschluesse.Controls.Add(Me.lblGlasEinschlussBS)
        Me.grp02ZusEinschluesse.Controls.Add(Me.curErhoehung1)
        Me.grp02ZusEinschluesse.Controls.Add(Me.curEinschluss1)
        Me.grp02ZusEinschluesse.Controls.Add(Me.bsEinschluss1)
        Me.grp02ZusEinschluesse.Controls.Add(Me.curErhoehung2)
        Me.grp02ZusEinschluesse.Controls.Add(Me.unitEinschluss1)
        Me.grp02ZusEinschluesse.Controls.Add(Me.curEinschluss2)
        Me.grp02ZusEinschluesse.Controls.Add(Me.bsEinschluss2)
        Me.grp02ZusEinschluesse.Controls.Add(Me.curErhoehung3)
        Me.grp02ZusEinschluesse.Controls.Add(Me.unitEinschluss2)
        Me.grp02ZusEinschluesse.Controls.Add(Me.curEinschluss3)
        Me.grp02ZusEinschluesse.Controls.Add(Me.bsEinschluss3)
        Me.grp02ZusEinschluesse.Controls.Add(Me.curErhoehung4)
        Me.grp02ZusEinschluesse.Controls.Add(Me.unitEinschluss3)
        Me.grp02ZusEinschluesse.Controls.Add(Me.curEinschluss4)
        Me.grp02ZusEinschluesse.Controls.Add(Me.bsEinschluss4)
        Me.grp02ZusEinschluesse.Controls.Add(Me.unitEinschluss4)
        Me.grp02ZusEinschluesse.Controls.Add(Me.chkEinschluss4)
        Me.grp02ZusEinschluesse.Controls.Add(Me.chkEinschluss3)
        Me.grp02ZusEinschluesse.Controls.Add(Me.chkEinschluss2)
        Me.grp02ZusEinschluesse.Controls.Add(Me.chkEinschluss1)
        Me.grp02ZusEinschluesse.FireScrollEventOnMouseWheel = True
        Me.grp02ZusEinschluesse.Label = "Zusätzliche Einschlüsse (gem. Ziffer 6.2.2)"
        Me.grp02ZusEinschluesse.Location = New System.Drawing.Point(0, 210)
        Me.grp02ZusEinschluesse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02ZusEinschluesse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02ZusEinschluesse.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02ZusEinschluesse.Name = "grp02ZusEinschluesse"
        Me.grp02ZusEinschluesse.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02ZusEinschluesse.Size = New System.Drawing.Size(910, 197)
        Me.grp02ZusEinschluesse.TabIndex = 1
        '
        'info02ZusEinschluesse
        '
        Me.info02ZusEinschluesse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info02ZusEinschluesse.Image = CType(resources.GetObject("info02ZusEinschluesse.Image"), System.Drawing.Image)
        Me.info02ZusEinschluesse.Location = New System.Drawing.Point(885, 25)
        Me.info02ZusEinschluesse.Margin = New System.Windows.Forms.Padding(0)
        Me.info02ZusEinschluesse.Name = "info02ZusEinschluesse"
        Me.info02ZusEinschluesse.Size = New System.Drawing.Size(14, 14)
        Me.info02ZusEinschluesse.TabIndex = 466
        Me.info02ZusEinschluesse.TabStop = False
        '
        'GenLabelEUR23
        '
        Me.GenLabelEUR23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR23.Location = New System.Drawing.Point(877, 162)
        Me.GenLabelEUR23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR23.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR23.Name = "GenLabelEUR23"
        Me.GenLabelEUR23.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR23.TabIndex = 61
        Me.GenLabelEUR23.Text = "€"
        '
        'GenLabelEUR22
        '
        Me.GenLabelEUR22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR22.Location = New System.Drawing.Point(877, 130)
    End Sub

End Class

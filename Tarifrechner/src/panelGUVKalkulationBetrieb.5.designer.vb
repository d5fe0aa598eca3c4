Partial Class panelGUVKalkulationBetrieb
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGUVKalkulationBetrieb))
        '
        'lblGUBInvaliditätGrundsumme
        '
        Me.lblGUBInvaliditätGrundsumme.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBInvaliditätGrundsumme.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBInvaliditätGrundsumme.Location = New System.Drawing.Point(12, 37)
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBInvaliditätGrundsumme.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUBInvaliditätGrundsumme.Name = "lblGUBInvaliditätGrundsumme"
        Me.lblGUBInvaliditätGrundsumme.Size = New System.Drawing.Size(152, 14)
        Me.lblGUBInvaliditätGrundsumme.TabIndex = 0
        Me.lblGUBInvaliditätGrundsumme.Text = "Invaliditätsgrundsumme"
        '
        'curGUBInvaliditätGrundsumme
        '
        Me.curGUBInvaliditätGrundsumme.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBInvaliditätGrundsumme.EditValue = ""
        Me.curGUBInvaliditätGrundsumme.Fehlermeldung = Nothing
        Me.curGUBInvaliditätGrundsumme.HideValueByDisabling = True
        Me.curGUBInvaliditätGrundsumme.IsError = False
        Me.curGUBInvaliditätGrundsumme.IsPflichtfeld = False
        Me.curGUBInvaliditätGrundsumme.IsReadOnly = False
        Me.curGUBInvaliditätGrundsumme.KillValueByDisabling = False
        Me.curGUBInvaliditätGrundsumme.Location = New System.Drawing.Point(340, 32)
        Me.curGUBInvaliditätGrundsumme.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBInvaliditätGrundsumme.MaxValue = New Decimal(New Integer() {400000, 0, 0, 0})
        Me.curGUBInvaliditätGrundsumme.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBInvaliditätGrundsumme.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBInvaliditätGrundsumme.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsleistung" & _
            " beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curGUBInvaliditätGrundsumme.Name = "curGUBInvaliditätGrundsumme"
        Me.curGUBInvaliditätGrundsumme.NullByDisabled = True
        Me.curGUBInvaliditätGrundsumme.NumericFormat = "n0"
        Me.curGUBInvaliditätGrundsumme.Precision = 0
        Me.curGUBInvaliditätGrundsumme.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.Options.UseFont = True
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBInvaliditätGrundsumme.Properties.AutoHeight = False
        Me.curGUBInvaliditätGrundsumme.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBInvaliditätGrundsumme.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBInvaliditätGrundsumme.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBInvaliditätGrundsumme.Properties.EditFormat.FormatString = "c2"
        Me.curGUBInvaliditätGrundsumme.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBInvaliditätGrundsumme.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBInvaliditätGrundsumme.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBInvaliditätGrundsumme.Properties.ValidateOnEnterKey = True
        Me.curGUBInvaliditätGrundsumme.Round1000 = False
        Me.curGUBInvaliditätGrundsumme.ShowErrorMsg = True
        Me.curGUBInvaliditätGrundsumme.ShowZeroValue = False
        Me.curGUBInvaliditätGrundsumme.Size = New System.Drawing.Size(90, 25)
        Me.curGUBInvaliditätGrundsumme.TabIndex = 1
        Me.curGUBInvaliditätGrundsumme.Tag = "Save"
        '
        'info03Invalidität
        '
        Me.info03Invalidität.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info03Invalidität.Image = CType(resources.GetObject("info03Invalidität.Image"), System.Drawing.Image)
        Me.info03Invalidität.Location = New System.Drawing.Point(885, 25)
        Me.info03Invalidität.Margin = New System.Windows.Forms.Padding(0)
        Me.info03Invalidität.Name = "info03Invalidität"
        Me.info03Invalidität.Size = New System.Drawing.Size(14, 14)
        Me.info03Invalidität.TabIndex = 466
        Me.info03Invalidität.TabStop = False
        '
        'optGUBGliedertaxe
        '
        Me.optGUBGliedertaxe.Location = New System.Drawing.Point(340, 177)
        Me.optGUBGliedertaxe.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUBGliedertaxe.Name = "optGUBGliedertaxe"
        Me.optGUBGliedertaxe.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUBGliedertaxe.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBGliedertaxe.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUBGliedertaxe.Properties.Appearance.Options.UseBackColor = True
        Me.optGUBGliedertaxe.Properties.Appearance.Options.UseFont = True
        Me.optGUBGliedertaxe.Properties.Appearance.Options.UseForeColor = True
        Me.optGUBGliedertaxe.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUBGliedertaxe.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBGliedertaxe.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBGliedertaxe.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUBGliedertaxe.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUBGliedertaxe.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUBGliedertaxe.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUBGliedertaxe.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBGliedertaxe.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBGliedertaxe.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUBGliedertaxe.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUBGliedertaxe.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUBGliedertaxe.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUBGliedertaxe.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBGliedertaxe.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBGliedertaxe.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUBGliedertaxe.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUBGliedertaxe.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUBGliedertaxe.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUBGliedertaxe.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBGliedertaxe.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUBGliedertaxe.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUBGliedertaxe.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUBGliedertaxe.Size = New System.Drawing.Size(120, 25)
        Me.optGUBGliedertaxe.TabIndex = 10
        '
        'infoGUBGliedertaxe
        '
        Me.infoGUBGliedertaxe.Image = CType(resources.GetObject("infoGUBGliedertaxe.Image"), System.Drawing.Image)
        Me.infoGUBGliedertaxe.Location = New System.Drawing.Point(292, 181)
        Me.infoGUBGliedertaxe.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBGliedertaxe.Name = "infoGUBGliedertaxe"
        Me.infoGUBGliedertaxe.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBGliedertaxe.TabIndex = 456
        Me.infoGUBGliedertaxe.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(573, 121)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 455
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'lblGUBGliedertaxe
        '
        Me.lblGUBGliedertaxe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBGliedertaxe.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBGliedertaxe.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBGliedertaxe.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBGliedertaxe.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUBGliedertaxe.Location = New System.Drawing.Point(12, 181)
        Me.lblGUBGliedertaxe.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBGliedertaxe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBGliedertaxe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBGliedertaxe.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBGliedertaxe.Name = "lblGUBGliedertaxe"
        Me.lblGUBGliedertaxe.Size = New System.Drawing.Size(275, 14)
        Me.lblGUBGliedertaxe.TabIndex = 9
        Me.lblGUBGliedertaxe.Text = "Mit verbesserter Gliedertaxe für Heilberufe?"
        '
        'optGUBProgression
        '
        Me.optGUBProgression.EditValue = CType(1, Short)
        Me.optGUBProgression.Location = New System.Drawing.Point(340, 69)
        Me.optGUBProgression.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUBProgression.Name = "optGUBProgression"
        Me.optGUBProgression.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUBProgression.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBProgression.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUBProgression.Properties.Appearance.Options.UseBackColor = True
        Me.optGUBProgression.Properties.Appearance.Options.UseFont = True
        Me.optGUBProgression.Properties.Appearance.Options.UseForeColor = True
        Me.optGUBProgression.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUBProgression.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBProgression.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBProgression.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUBProgression.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUBProgression.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUBProgression.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUBProgression.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBProgression.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBProgression.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUBProgression.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUBProgression.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUBProgression.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUBProgression.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBProgression.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBProgression.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUBProgression.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUBProgression.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUBProgression.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUBProgression.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBProgression.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUBProgression.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "mit progressiver Invaliditätsstaffel"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "ohne Progression"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "nach Mehrleistungsmodell 70/90")})
        Me.optGUBProgression.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUBProgression.Size = New System.Drawing.Size(319, 75)
        Me.optGUBProgression.TabIndex = 4
        '
        'grp02Deckungsumfang
        '
        Me.grp02Deckungsumfang.AktivesPanel = False
        Me.grp02Deckungsumfang.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp02Deckungsumfang.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp02Deckungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp02Deckungsumfang.Appearance.Options.UseBackColor = True
        Me.grp02Deckungsumfang.Appearance.Options.UseBorderColor = True
        Me.grp02Deckungsumfang.Appearance.Options.UseFont = True
        Me.grp02Deckungsumfang.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp02Deckungsumfang.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp02Deckungsumfang.AppearanceCaption.Options.UseFont = True
        Me.grp02Deckungsumfang.AppearanceCaption.Options.UseForeColor = True
        Me.grp02Deckungsumfang.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02Deckungsumfang.Controls.Add(Me.optGUBDeckungsumfang)
        Me.grp02Deckungsumfang.Controls.Add(Me.lblGUBDeckungsumfang)
        Me.grp02Deckungsumfang.Controls.Add(Me.info02Deckungsumfang)
        Me.grp02Deckungsumfang.FireScrollEventOnMouseWheel = True
        Me.grp02Deckungsumfang.Label = "Deckungsumfang"
        Me.grp02Deckungsumfang.Location = New System.Drawing.Point(0, 354)
        Me.grp02Deckungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02Deckungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02Deckungsumfang.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02Deckungsumfang.Name = "grp02Deckungsumfang"
        Me.grp02Deckungsumfang.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02Deckungsumfang.Size = New System.Drawing.Size(910, 116)
        Me.grp02Deckungsumfang.TabIndex = 1
        Me.grp02Deckungsumfang.UseDisabledStatePainter = False
        '
        'optGUBDeckungsumfang
        '
        Me.optGUBDeckungsumfang.EditValue = CType(0, Short)
        Me.optGUBDeckungsumfang.Location = New System.Drawing.Point(340, 31)
        Me.optGUBDeckungsumfang.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUBDeckungsumfang.Name = "optGUBDeckungsumfang"
        Me.optGUBDeckungsumfang.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUBDeckungsumfang.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBDeckungsumfang.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUBDeckungsumfang.Properties.Appearance.Options.UseBackColor = True
        Me.optGUBDeckungsumfang.Properties.Appearance.Options.UseFont = True
        Me.optGUBDeckungsumfang.Properties.Appearance.Options.UseForeColor = True
        Me.optGUBDeckungsumfang.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUBDeckungsumfang.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBDeckungsumfang.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBDeckungsumfang.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUBDeckungsumfang.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUBDeckungsumfang.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUBDeckungsumfang.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUBDeckungsumfang.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBDeckungsumfang.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBDeckungsumfang.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUBDeckungsumfang.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUBDeckungsumfang.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUBDeckungsumfang.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUBDeckungsumfang.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBDeckungsumfang.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBDeckungsumfang.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUBDeckungsumfang.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUBDeckungsumfang.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUBDeckungsumfang.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUBDeckungsumfang.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBDeckungsumfang.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUBDeckungsumfang.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "innerhalb und außerhalb des Berufes"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Berufsunfälle mit Wegeunfall"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Berufsunfälle ohne Wegeunfall")})
        Me.optGUBDeckungsumfang.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUBDeckungsumfang.Size = New System.Drawing.Size(319, 75)
        Me.optGUBDeckungsumfang.TabIndex = 1
        '
        'lblGUBDeckungsumfang
        '
        Me.lblGUBDeckungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBDeckungsumfang.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBDeckungsumfang.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBDeckungsumfang.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBDeckungsumfang.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUBDeckungsumfang.Location = New System.Drawing.Point(12, 37)
        Me.lblGUBDeckungsumfang.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBDeckungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBDeckungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBDeckungsumfang.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBDeckungsumfang.Name = "lblGUBDeckungsumfang"
        Me.lblGUBDeckungsumfang.Size = New System.Drawing.Size(306, 33)
        Me.lblGUBDeckungsumfang.TabIndex = 0
        Me.lblGUBDeckungsumfang.Text = "Deckungsumfang bei Unfällen"
        '
        'info02Deckungsumfang
        '
        Me.info02Deckungsumfang.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info02Deckungsumfang.Image = CType(resources.GetObject("info02Deckungsumfang.Image"), System.Drawing.Image)
        Me.info02Deckungsumfang.Location = New System.Drawing.Point(885, 25)
        Me.info02Deckungsumfang.Margin = New System.Windows.Forms.Padding(0)
        Me.info02Deckungsumfang.Name = "info02Deckungsumfang"
        Me.info02Deckungsumfang.Size = New System.Drawing.Size(14, 14)
        Me.info02Deckungsumfang.TabIndex = 466
        Me.info02Deckungsumfang.TabStop = False
        Me.info02Deckungsumfang.Visible = False
        '
        'panelGUVKalkulationBetrieb
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.grp03Invalidität)
        Me.Controls.Add(Me.grp01Daten)
        Me.Controls.Add(Me.grp05ErweiterterLeistungsumfang)
        Me.Controls.Add(Me.grp04Leistungsumfang)
        Me.Controls.Add(Me.grp02Deckungsumfang)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelGUVKalkulationBetrieb"
        Me.Size = New System.Drawing.Size(915, 1162)
        CType(Me.grp01Daten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01Daten.ResumeLayout(False)
        Me.grp01Daten.PerformLayout()
        CType(Me.txtGruppenBezeichnungAbweichend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB01_01b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB01_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB01_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info01Daten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB01_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUB01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05ErweiterterLeistungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05ErweiterterLeistungsumfang.ResumeLayout(False)
        Me.grp05ErweiterterLeistungsumfang.PerformLayout()
        CType(Me.optGUB05_05a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB05_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUB05_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUB05_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUB05_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB05_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB05_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUB05_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB05_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUB05_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04Leistungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04Leistungsumfang.ResumeLayout(False)
        Me.grp04Leistungsumfang.PerformLayout()
        CType(Me.cmbGUBTagegeldAb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBKosmOperationen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBKosmOperationen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUBPartnerrente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBPartnerrente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBTagegeld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBTagegeld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBUnfallrente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBUnfalltod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBUnfallrente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBUnfalltod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBKrankenhaustagegeld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBÜbergangsleistung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBKrankenhaustagegeld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBÜbergangsleistung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03Invalidität, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03Invalidität.ResumeLayout(False)
        Me.grp03Invalidität.PerformLayout()
        CType(Me.curGUBInvaliditätBei100Prozent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBProgressionsstaffel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGUBProgressionsstaffel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBInvaliditätGrundsumme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info03Invalidität, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUBGliedertaxe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBGliedertaxe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUBProgression.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02Deckungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02Deckungsumfang.ResumeLayout(False)
        Me.grp02Deckungsumfang.PerformLayout()
        CType(Me.optGUBDeckungsumfang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info02Deckungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

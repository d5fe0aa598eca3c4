Partial Class panelGUVKalkulationBetrieb
    Inherits System.Windows.Forms.UserControl

    'ACHTUNG!!! Achtung!!! Achtung!!! Achtung!!! 
    '-------------------------------------------------------------------------
    '============> PART4 Anfang 
    '-------------------------------------------------------------------------
    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGUVKalkulationBetrieb))
        '
        'curGUBUnfalltod
        '
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBUnfalltod.Properties.AutoHeight = False
        Me.curGUBUnfalltod.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBUnfalltod.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBUnfalltod.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBUnfalltod.Properties.EditFormat.FormatString = "c2"
        Me.curGUBUnfalltod.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBUnfalltod.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBUnfalltod.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBUnfalltod.Properties.ValidateOnEnterKey = True
        Me.curGUBUnfalltod.Round1000 = False
        Me.curGUBUnfalltod.ShowErrorMsg = True
        Me.curGUBUnfalltod.ShowZeroValue = False
        Me.curGUBUnfalltod.Size = New System.Drawing.Size(90, 25)
        Me.curGUBUnfalltod.TabIndex = 1
        Me.curGUBUnfalltod.Tag = "Save"
        '
        'lblGUBUnfallrente
        '
        Me.lblGUBUnfallrente.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBUnfallrente.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBUnfallrente.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBUnfallrente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBUnfallrente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBUnfallrente.Location = New System.Drawing.Point(12, 69)
        Me.lblGUBUnfallrente.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBUnfallrente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBUnfallrente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBUnfallrente.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBUnfallrente.Name = "lblGUBUnfallrente"
        Me.lblGUBUnfallrente.Size = New System.Drawing.Size(189, 14)
        Me.lblGUBUnfallrente.TabIndex = 3
        Me.lblGUBUnfallrente.Text = "Unfallrente ab 50% Invalidität"
        '
        'infoGUBKrankenhaustagegeld
        '
        Me.infoGUBKrankenhaustagegeld.Image = CType(resources.GetObject("infoGUBKrankenhaustagegeld.Image"), System.Drawing.Image)
        Me.infoGUBKrankenhaustagegeld.Location = New System.Drawing.Point(319, 137)
        Me.infoGUBKrankenhaustagegeld.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBKrankenhaustagegeld.Name = "infoGUBKrankenhaustagegeld"
        Me.infoGUBKrankenhaustagegeld.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBKrankenhaustagegeld.TabIndex = 456
        Me.infoGUBKrankenhaustagegeld.TabStop = False
        '
        'infoGUBÜbergangsleistung
        '
        Me.infoGUBÜbergangsleistung.Image = CType(resources.GetObject("infoGUBÜbergangsleistung.Image"), System.Drawing.Image)
        Me.infoGUBÜbergangsleistung.Location = New System.Drawing.Point(136, 105)
        Me.infoGUBÜbergangsleistung.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBÜbergangsleistung.Name = "infoGUBÜbergangsleistung"
        Me.infoGUBÜbergangsleistung.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBÜbergangsleistung.TabIndex = 455
        Me.infoGUBÜbergangsleistung.TabStop = False
        Me.infoGUBÜbergangsleistung.Visible = False
        '
        'sufGUBÜbergangsleistung
        '
        Me.sufGUBÜbergangsleistung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUBÜbergangsleistung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUBÜbergangsleistung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUBÜbergangsleistung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufGUBÜbergangsleistung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufGUBÜbergangsleistung.Location = New System.Drawing.Point(435, 105)
        Me.sufGUBÜbergangsleistung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUBÜbergangsleistung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUBÜbergangsleistung.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUBÜbergangsleistung.Name = "sufGUBÜbergangsleistung"
        Me.sufGUBÜbergangsleistung.Size = New System.Drawing.Size(8, 14)
        Me.sufGUBÜbergangsleistung.TabIndex = 10
        Me.sufGUBÜbergangsleistung.Text = "€"
        '
        'sufGUBKrankenhaustagegeld
        '
        Me.sufGUBKrankenhaustagegeld.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUBKrankenhaustagegeld.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUBKrankenhaustagegeld.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUBKrankenhaustagegeld.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufGUBKrankenhaustagegeld.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufGUBKrankenhaustagegeld.Location = New System.Drawing.Point(435, 137)
        Me.sufGUBKrankenhaustagegeld.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUBKrankenhaustagegeld.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUBKrankenhaustagegeld.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUBKrankenhaustagegeld.Name = "sufGUBKrankenhaustagegeld"
        Me.sufGUBKrankenhaustagegeld.Size = New System.Drawing.Size(8, 14)
        Me.sufGUBKrankenhaustagegeld.TabIndex = 13
        Me.sufGUBKrankenhaustagegeld.Text = "€"
        '
        'lblGUBÜbergangsleistung
        '
        Me.lblGUBÜbergangsleistung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBÜbergangsleistung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBÜbergangsleistung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBÜbergangsleistung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBÜbergangsleistung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBÜbergangsleistung.Location = New System.Drawing.Point(12, 105)
        Me.lblGUBÜbergangsleistung.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBÜbergangsleistung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBÜbergangsleistung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBÜbergangsleistung.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUBÜbergangsleistung.Name = "lblGUBÜbergangsleistung"
        Me.lblGUBÜbergangsleistung.Size = New System.Drawing.Size(119, 14)
        Me.lblGUBÜbergangsleistung.TabIndex = 8
        Me.lblGUBÜbergangsleistung.Text = "Übergangsleistung"
        '
        'curGUBKrankenhaustagegeld
        '
        Me.curGUBKrankenhaustagegeld.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBKrankenhaustagegeld.EditValue = ""
        Me.curGUBKrankenhaustagegeld.Fehlermeldung = Nothing
        Me.curGUBKrankenhaustagegeld.HideValueByDisabling = True
        Me.curGUBKrankenhaustagegeld.IsError = False
        Me.curGUBKrankenhaustagegeld.IsPflichtfeld = False
        Me.curGUBKrankenhaustagegeld.IsReadOnly = False
        Me.curGUBKrankenhaustagegeld.KillValueByDisabling = False
        Me.curGUBKrankenhaustagegeld.Location = New System.Drawing.Point(340, 132)
        Me.curGUBKrankenhaustagegeld.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBKrankenhaustagegeld.MaxValue = New Decimal(New Integer() {250, 0, 0, 0})
        Me.curGUBKrankenhaustagegeld.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBKrankenhaustagegeld.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBKrankenhaustagegeld.MsgOutOfRange = "Die Höchstversicherungssumme 'Krankenhaustagegeld' beträgt {1:n0} EUR. Bitte ändern" &
            " Sie den Eintrag entsprechend."
        Me.curGUBKrankenhaustagegeld.Name = "curGUBKrankenhaustagegeld"
        Me.curGUBKrankenhaustagegeld.NullByDisabled = True
        Me.curGUBKrankenhaustagegeld.NumericFormat = "n0"
        Me.curGUBKrankenhaustagegeld.Precision = 0
        Me.curGUBKrankenhaustagegeld.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.Options.UseFont = True
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBKrankenhaustagegeld.Properties.AutoHeight = False
        Me.curGUBKrankenhaustagegeld.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBKrankenhaustagegeld.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBKrankenhaustagegeld.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBKrankenhaustagegeld.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBKrankenhaustagegeld.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBKrankenhaustagegeld.Round1000 = False
        Me.curGUBKrankenhaustagegeld.ShowErrorMsg = True
        Me.curGUBKrankenhaustagegeld.ShowZeroValue = False
        Me.curGUBKrankenhaustagegeld.Size = New System.Drawing.Size(90, 25)
        Me.curGUBKrankenhaustagegeld.TabIndex = 12
        Me.curGUBKrankenhaustagegeld.Tag = "Save"
        '
        'curGUBÜbergangsleistung
        '
        Me.curGUBÜbergangsleistung.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBÜbergangsleistung.EditValue = ""
        Me.curGUBÜbergangsleistung.Fehlermeldung = Nothing
        Me.curGUBÜbergangsleistung.HideValueByDisabling = True
        Me.curGUBÜbergangsleistung.IsError = False
        Me.curGUBÜbergangsleistung.IsPflichtfeld = False
        Me.curGUBÜbergangsleistung.IsReadOnly = False
        Me.curGUBÜbergangsleistung.KillValueByDisabling = False
        Me.curGUBÜbergangsleistung.Location = New System.Drawing.Point(340, 100)
        Me.curGUBÜbergangsleistung.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBÜbergangsleistung.MaxValue = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.curGUBÜbergangsleistung.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBÜbergangsleistung.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBÜbergangsleistung.MsgOutOfRange = "Die Höchstversicherungssumme 'Übergangsleistung' beträgt {1:n0} EUR. Bitte ändern S" &
            "ie den Eintrag entsprechend."
        Me.curGUBÜbergangsleistung.Name = "curGUBÜbergangsleistung"
        Me.curGUBÜbergangsleistung.NullByDisabled = True
        Me.curGUBÜbergangsleistung.NumericFormat = "n0"
        Me.curGUBÜbergangsleistung.Precision = 0
        Me.curGUBÜbergangsleistung.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBÜbergangsleistung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBÜbergangsleistung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBÜbergangsleistung.Properties.Appearance.Options.UseFont = True
        Me.curGUBÜbergangsleistung.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBÜbergangsleistung.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBÜbergangsleistung.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBÜbergangsleistung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBÜbergangsleistung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBÜbergangsleistung.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBÜbergangsleistung.Properties.AutoHeight = False
        Me.curGUBÜbergangsleistung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBÜbergangsleistung.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBÜbergangsleistung.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBÜbergangsleistung.Properties.EditFormat.FormatString = "c2"
        Me.curGUBÜbergangsleistung.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBÜbergangsleistung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBÜbergangsleistung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBÜbergangsleistung.Properties.ValidateOnEnterKey = True
        Me.curGUBÜbergangsleistung.Round1000 = False
        Me.curGUBÜbergangsleistung.ShowErrorMsg = True
        Me.curGUBÜbergangsleistung.ShowZeroValue = False
        Me.curGUBÜbergangsleistung.Size = New System.Drawing.Size(90, 25)
        Me.curGUBÜbergangsleistung.TabIndex = 9
        Me.curGUBÜbergangsleistung.Tag = "Save"
        '
        'lblGUBKrankenhaustagegeld
        '
        Me.lblGUBKrankenhaustagegeld.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBKrankenhaustagegeld.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBKrankenhaustagegeld.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBKrankenhaustagegeld.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBKrankenhaustagegeld.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBKrankenhaustagegeld.Location = New System.Drawing.Point(12, 137)
        Me.lblGUBKrankenhaustagegeld.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBKrankenhaustagegeld.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBKrankenhaustagegeld.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBKrankenhaustagegeld.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBKrankenhaustagegeld.Name = "lblGUBKrankenhaustagegeld"
        Me.lblGUBKrankenhaustagegeld.Size = New System.Drawing.Size(303, 14)
        Me.lblGUBKrankenhaustagegeld.TabIndex = 11
        Me.lblGUBKrankenhaustagegeld.Text = "Krankenhaustage- mit Krankenhaustageld PLUS"
        '
        'grp03Invalidität
        '
        Me.grp03Invalidität.AktivesPanel = False
        Me.grp03Invalidität.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp03Invalidität.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp03Invalidität.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03Invalidität.Appearance.Options.UseBackColor = True
        Me.grp03Invalidität.Appearance.Options.UseBorderColor = True
        Me.grp03Invalidität.Appearance.Options.UseFont = True
        Me.grp03Invalidität.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03Invalidität.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp03Invalidität.AppearanceCaption.Options.UseFont = True
        Me.grp03Invalidität.AppearanceCaption.Options.UseForeColor = True
        Me.grp03Invalidität.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03Invalidität.Controls.Add(Me.GenLabelEUR1)
        Me.grp03Invalidität.Controls.Add(Me.GenLabel3)
        Me.grp03Invalidität.Controls.Add(Me.curGUBInvaliditätBei100Prozent)
        Me.grp03Invalidität.Controls.Add(Me.infoGUBProgressionsstaffel)
        Me.grp03Invalidität.Controls.Add(Me.cmbGUBProgressionsstaffel)
        Me.grp03Invalidität.Controls.Add(Me.lblGUBProgression)
        Me.grp03Invalidität.Controls.Add(Me.infoCalc_GG_VSU1)
        Me.grp03Invalidität.Controls.Add(Me.sufCalc_GG_VSU1)
        Me.grp03Invalidität.Controls.Add(Me.lblGUBInvaliditätGrundsumme)
        Me.grp03Invalidität.Controls.Add(Me.curGUBInvaliditätGrundsumme)
        Me.grp03Invalidität.Controls.Add(Me.info03Invalidität)
        Me.grp03Invalidität.Controls.Add(Me.optGUBGliedertaxe)
        Me.grp03Invalidität.Controls.Add(Me.infoGUBGliedertaxe)
        Me.grp03Invalidität.Controls.Add(Me.PictureBox5)
        Me.grp03Invalidität.Controls.Add(Me.lblGUBGliedertaxe)
        Me.grp03Invalidität.Controls.Add(Me.optGUBProgression)
        Me.grp03Invalidität.FireScrollEventOnMouseWheel = True
        Me.grp03Invalidität.Label = "Invalidität"
        Me.grp03Invalidität.Location = New System.Drawing.Point(0, 480)
        Me.grp03Invalidität.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03Invalidität.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03Invalidität.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03Invalidität.Name = "grp03Invalidität"
        Me.grp03Invalidität.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03Invalidität.Size = New System.Drawing.Size(910, 212)
        Me.grp03Invalidität.TabIndex = 2
        Me.grp03Invalidität.UseDisabledStatePainter = False
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(435, 150)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR1.TabIndex = 8
        Me.GenLabelEUR1.Text = "€"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel3.Location = New System.Drawing.Point(12, 150)
        Me.GenLabel3.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(246, 14)
        Me.GenLabel3.TabIndex = 6
        Me.GenLabel3.Text = "Invaliditätssumme bei 100% Invalidität"
        '
        'curGUBInvaliditätBei100Prozent
        '
        Me.curGUBInvaliditätBei100Prozent.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBInvaliditätBei100Prozent.EditValue = ""
        Me.curGUBInvaliditätBei100Prozent.Fehlermeldung = Nothing
        Me.curGUBInvaliditätBei100Prozent.HideValueByDisabling = True
        Me.curGUBInvaliditätBei100Prozent.IsError = False
        Me.curGUBInvaliditätBei100Prozent.IsPflichtfeld = False
        Me.curGUBInvaliditätBei100Prozent.IsReadOnly = True
        Me.curGUBInvaliditätBei100Prozent.KillValueByDisabling = False
        Me.curGUBInvaliditätBei100Prozent.Location = New System.Drawing.Point(340, 145)
        Me.curGUBInvaliditätBei100Prozent.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBInvaliditätBei100Prozent.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.curGUBInvaliditätBei100Prozent.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBInvaliditätBei100Prozent.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBInvaliditätBei100Prozent.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsleistu" &
            "ng beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curGUBInvaliditätBei100Prozent.Name = "curGUBInvaliditätBei100Prozent"
        Me.curGUBInvaliditätBei100Prozent.NullByDisabled = True
        Me.curGUBInvaliditätBei100Prozent.NumericFormat = "n0"
        Me.curGUBInvaliditätBei100Prozent.Precision = 0
        Me.curGUBInvaliditätBei100Prozent.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBInvaliditätBei100Prozent.Properties.AutoHeight = False
        Me.curGUBInvaliditätBei100Prozent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curGUBInvaliditätBei100Prozent.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBInvaliditätBei100Prozent.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBInvaliditätBei100Prozent.Properties.EditFormat.FormatString = "c2"
        Me.curGUBInvaliditätBei100Prozent.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBInvaliditätBei100Prozent.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBInvaliditätBei100Prozent.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBInvaliditätBei100Prozent.Properties.ReadOnly = True
        Me.curGUBInvaliditätBei100Prozent.Properties.ValidateOnEnterKey = True
        Me.curGUBInvaliditätBei100Prozent.Round1000 = False
        Me.curGUBInvaliditätBei100Prozent.ShowErrorMsg = True
        Me.curGUBInvaliditätBei100Prozent.ShowZeroValue = False
        Me.curGUBInvaliditätBei100Prozent.Size = New System.Drawing.Size(90, 25)
        Me.curGUBInvaliditätBei100Prozent.TabIndex = 7
        Me.curGUBInvaliditätBei100Prozent.TabStop = False
        Me.curGUBInvaliditätBei100Prozent.Tag = "Save"
        '
        'infoGUBProgressionsstaffel
        '
        Me.infoGUBProgressionsstaffel.Image = CType(resources.GetObject("infoGUBProgressionsstaffel.Image"), System.Drawing.Image)
        Me.infoGUBProgressionsstaffel.Location = New System.Drawing.Point(664, 75)
        Me.infoGUBProgressionsstaffel.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBProgressionsstaffel.Name = "infoGUBProgressionsstaffel"
        Me.infoGUBProgressionsstaffel.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBProgressionsstaffel.TabIndex = 479
        Me.infoGUBProgressionsstaffel.TabStop = False
        '
        'cmbGUBProgressionsstaffel
        '
        Me.cmbGUBProgressionsstaffel.EditValue = "225%"
        Me.cmbGUBProgressionsstaffel.Enabled = False
        Me.cmbGUBProgressionsstaffel.Fehlermeldung = Nothing
        Me.cmbGUBProgressionsstaffel.IsError = False
        Me.cmbGUBProgressionsstaffel.IsPflichtfeld = False
        Me.cmbGUBProgressionsstaffel.IsReadOnly = False
        Me.cmbGUBProgressionsstaffel.Location = New System.Drawing.Point(586, 70)
        Me.cmbGUBProgressionsstaffel.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbGUBProgressionsstaffel.Name = "cmbGUBProgressionsstaffel"
        Me.cmbGUBProgressionsstaffel.OnlyListentries = True
        Me.cmbGUBProgressionsstaffel.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBProgressionsstaffel.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBProgressionsstaffel.Properties.Appearance.Options.UseFont = True
        Me.cmbGUBProgressionsstaffel.Properties.Appearance.Options.UseForeColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGUBProgressionsstaffel.Properties.AutoHeight = False
        Me.cmbGUBProgressionsstaffel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbGUBProgressionsstaffel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGUBProgressionsstaffel.Properties.Items.AddRange(New Object() {"225%", "350%", "540%"})
        Me.cmbGUBProgressionsstaffel.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbGUBProgressionsstaffel.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbGUBProgressionsstaffel.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbGUBProgressionsstaffel.ShowErrorMsg = True
        Me.cmbGUBProgressionsstaffel.Size = New System.Drawing.Size(73, 25)
        Me.cmbGUBProgressionsstaffel.TabIndex = 5
        Me.cmbGUBProgressionsstaffel.Tag = "Save"
        '
        'lblGUBProgression
        '
        Me.lblGUBProgression.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBProgression.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBProgression.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBProgression.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBProgression.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUBProgression.Location = New System.Drawing.Point(12, 75)
        Me.lblGUBProgression.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBProgression.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBProgression.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBProgression.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBProgression.Name = "lblGUBProgression"
        Me.lblGUBProgression.Size = New System.Drawing.Size(320, 33)
        Me.lblGUBProgression.TabIndex = 3
        Me.lblGUBProgression.Text = "Invaliditätsleistung"
        '
        'infoCalc_GG_VSU1
        '
        Me.infoCalc_GG_VSU1.Image = CType(resources.GetObject("infoCalc_GG_VSU1.Image"), System.Drawing.Image)
        Me.infoCalc_GG_VSU1.Location = New System.Drawing.Point(573, 121)
        Me.infoCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_GG_VSU1.Name = "infoCalc_GG_VSU1"
        Me.infoCalc_GG_VSU1.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_GG_VSU1.TabIndex = 470
        Me.infoCalc_GG_VSU1.TabStop = False
        '
        'sufCalc_GG_VSU1
        '
        Me.sufCalc_GG_VSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufCalc_GG_VSU1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufCalc_GG_VSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufCalc_GG_VSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufCalc_GG_VSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufCalc_GG_VSU1.Location = New System.Drawing.Point(435, 37)
        Me.sufCalc_GG_VSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufCalc_GG_VSU1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufCalc_GG_VSU1.Name = "sufCalc_GG_VSU1"
        Me.sufCalc_GG_VSU1.Size = New System.Drawing.Size(8, 14)
        Me.sufCalc_GG_VSU1.TabIndex = 2
        Me.sufCalc_GG_VSU1.Text = "€"
        '
        'lblGUBInvaliditätGrundsumme
        '
        Me.lblGUBInvaliditätGrundsumme.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBInvaliditätGrundsumme.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBInvaliditätGrundsumme.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        End Sub
End Class

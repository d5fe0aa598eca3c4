Partial Class panelGUVKalkulationBetrieb
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    '        Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    '        Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGUVKalkulationBetrieb))
        '
        'grp05ErweiterterLeistungsumfang
        '
        Me.grp05ErweiterterLeistungsumfang.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05ErweiterterLeistungsumfang.Name = "grp05ErweiterterLeistungsumfang"
        Me.grp05ErweiterterLeistungsumfang.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05ErweiterterLeistungsumfang.Size = New System.Drawing.Size(910, 160)
        Me.grp05ErweiterterLeistungsumfang.TabIndex = 4
        Me.grp05ErweiterterLeistungsumfang.UseDisabledStatePainter = False
        '
        'optGUB05_05a
        '
        Me.optGUB05_05a.Location = New System.Drawing.Point(340, 127)
        Me.optGUB05_05a.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB05_05a.Name = "optGUB05_05a"
        Me.optGUB05_05a.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB05_05a.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_05a.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_05a.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB05_05a.Properties.Appearance.Options.UseFont = True
        Me.optGUB05_05a.Properties.Appearance.Options.UseForeColor = True
        Me.optGUB05_05a.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUB05_05a.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_05a.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_05a.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_05a.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB05_05a.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUB05_05a.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUB05_05a.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_05a.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_05a.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_05a.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB05_05a.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUB05_05a.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUB05_05a.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_05a.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_05a.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_05a.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB05_05a.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUB05_05a.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUB05_05a.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_05a.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.optGUB05_05a.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB05_05a.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB05_05a.Size = New System.Drawing.Size(120, 25)
        Me.optGUB05_05a.TabIndex = 14
        '
        'optGUB05_05
        '
        Me.optGUB05_05.Location = New System.Drawing.Point(340, 83)
        Me.optGUB05_05.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB05_05.Name = "optGUB05_05"
        Me.optGUB05_05.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB05_05.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_05.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB05_05.Properties.Appearance.Options.UseFont = True
        Me.optGUB05_05.Properties.Appearance.Options.UseForeColor = True
        Me.optGUB05_05.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUB05_05.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_05.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_05.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB05_05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUB05_05.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUB05_05.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_05.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_05.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_05.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB05_05.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUB05_05.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUB05_05.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_05.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_05.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_05.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB05_05.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUB05_05.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUB05_05.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_05.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.optGUB05_05.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB05_05.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB05_05.Size = New System.Drawing.Size(120, 25)
        Me.optGUB05_05.TabIndex = 12
        '
        'infoGUB05_05
        '
        Me.infoGUB05_05.Image = CType(resources.GetObject("infoGUB05_05.Image"), System.Drawing.Image)
        Me.infoGUB05_05.Location = New System.Drawing.Point(323, 88)
        Me.infoGUB05_05.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUB05_05.Name = "infoGUB05_05"
        Me.infoGUB05_05.Size = New System.Drawing.Size(14, 14)
        Me.infoGUB05_05.TabIndex = 491
        Me.infoGUB05_05.TabStop = False
        '
        'lblGUB05_05
        '
        Me.lblGUB05_05.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB05_05.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB05_05.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB05_05.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUB05_05.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUB05_05.Location = New System.Drawing.Point(12, 87)
        Me.lblGUB05_05.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUB05_05.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB05_05.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB05_05.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUB05_05.Name = "lblGUB05_05"
        Me.lblGUB05_05.Size = New System.Drawing.Size(306, 33)
        Me.lblGUB05_05.TabIndex = 11
        Me.lblGUB05_05.Text = "Sollen Assistanceleistungen - UnfallhilfePLUS - vereinbart werden?"
        '
        'infoGUB05_04
        '
        Me.infoGUB05_04.Image = CType(resources.GetObject("infoGUB05_04.Image"), System.Drawing.Image)
        Me.infoGUB05_04.Location = New System.Drawing.Point(323, 31)
        Me.infoGUB05_04.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUB05_04.Name = "infoGUB05_04"
        Me.infoGUB05_04.Size = New System.Drawing.Size(14, 14)
        Me.infoGUB05_04.TabIndex = 488
        Me.infoGUB05_04.TabStop = False
        '
        'sufGUB05_04
        '
        Me.sufGUB05_04.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUB05_04.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUB05_04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUB05_04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.sufGUB05_04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufGUB05_04.Location = New System.Drawing.Point(435, 31)
        Me.sufGUB05_04.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUB05_04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUB05_04.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUB05_04.Name = "sufGUB05_04"
        Me.sufGUB05_04.Size = New System.Drawing.Size(8, 14)
        Me.sufGUB05_04.TabIndex = 10
        Me.sufGUB05_04.Text = "€"
        '
        'lblGUB05_04
        '
        Me.lblGUB05_04.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB05_04.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB05_04.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB05_04.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUB05_04.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUB05_04.Location = New System.Drawing.Point(12, 31)
        Me.lblGUB05_04.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUB05_04.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB05_04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB05_04.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUB05_04.Name = "lblGUB05_04"
        Me.lblGUB05_04.Size = New System.Drawing.Size(294, 30)
        Me.lblGUB05_04.TabIndex = 8
        Me.lblGUB05_04.Text = "Gestaffeltes Schmerzensgeld bei Knochenbrüchen"
        '
        'curGUB05_04
        '
        Me.curGUB05_04.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUB05_04.EditValue = ""
        Me.curGUB05_04.Fehlermeldung = Nothing
        Me.curGUB05_04.HideValueByDisabling = True
        Me.curGUB05_04.IsError = False
        Me.curGUB05_04.IsPflichtfeld = False
        Me.curGUB05_04.IsReadOnly = False
        Me.curGUB05_04.KillValueByDisabling = False
        Me.curGUB05_04.Location = New System.Drawing.Point(340, 26)
        Me.curGUB05_04.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUB05_04.MaxValue = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.curGUB05_04.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUB05_04.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUB05_04.MsgOutOfRange = "Die Höchstversicherungssumme 'Gestaffeltes Schmerzensgeld' beträgt {1:n0} EUR. " & _
            "Bitte ändern Sie den Eintrag entsprechend."
        Me.curGUB05_04.Name = "curGUB05_04"
        Me.curGUB05_04.NullByDisabled = True
        Me.curGUB05_04.NumericFormat = "n0"
        Me.curGUB05_04.Precision = 0
        Me.curGUB05_04.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUB05_04.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUB05_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUB05_04.Properties.Appearance.Options.UseFont = True
        Me.curGUB05_04.Properties.Appearance.Options.UseForeColor = True
        Me.curGUB05_04.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUB05_04.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUB05_04.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUB05_04.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUB05_04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUB05_04.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUB05_04.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUB05_04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUB05_04.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUB05_04.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUB05_04.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUB05_04.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUB05_04.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUB05_04.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUB05_04.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUB05_04.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUB05_04.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUB05_04.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUB05_04.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUB05_04.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUB05_04.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUB05_04.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUB05_04.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUB05_04.Properties.AutoHeight = False
        Me.curGUB05_04.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.curGUB05_04.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUB05_04.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUB05_04.Properties.EditFormat.FormatString = "c2"
        Me.curGUB05_04.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUB05_04.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUB05_04.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUB05_04.Properties.ValidateOnEnterKey = True
        Me.curGUB05_04.Round1000 = False
        Me.curGUB05_04.ShowErrorMsg = True
        Me.curGUB05_04.ShowZeroValue = False
        Me.curGUB05_04.Size = New System.Drawing.Size(90, 25)
        Me.curGUB05_04.TabIndex = 9
        Me.curGUB05_04.Tag = "Save"
        '
        'optGUB05_02
        '
        Me.optGUB05_02.Enabled = False
        Me.optGUB05_02.Location = New System.Drawing.Point(763, 80)
        Me.optGUB05_02.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB05_02.Name = "optGUB05_02"
        Me.optGUB05_02.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB05_02.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_02.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB05_02.Properties.Appearance.Options.UseFont = True
        Me.optGUB05_02.Properties.Appearance.Options.UseForeColor = True
        Me.optGUB05_02.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUB05_02.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_02.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_02.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB05_02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUB05_02.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUB05_02.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_02.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_02.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_02.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB05_02.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUB05_02.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUB05_02.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_02.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_02.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_02.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB05_02.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUB05_02.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUB05_02.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_02.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.optGUB05_02.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB05_02.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB05_02.Size = New System.Drawing.Size(120, 25)
        Me.optGUB05_02.TabIndex = 3
        Me.optGUB05_02.Visible = False
        '
        'lblGUB05_02
        '
        Me.lblGUB05_02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB05_02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB05_02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB05_02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUB05_02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUB05_02.Location = New System.Drawing.Point(435, 84)
        Me.lblGUB05_02.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUB05_02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB05_02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB05_02.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUB05_02.Name = "lblGUB05_02"
        Me.lblGUB05_02.Size = New System.Drawing.Size(306, 33)
        Me.lblGUB05_02.TabIndex = 2
        Me.lblGUB05_02.Text = "Wenn ja, besteht für jedes Gruppenmitglied eine gesetzliche Krankenversicherung ("& _
            "GKV)?"
        Me.lblGUB05_02.Visible = False
        '
        'optGUB05_01
        '
        Me.optGUB05_01.Location = New System.Drawing.Point(763, 51)
        Me.optGUB05_01.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB05_01.Name = "optGUB05_01"
        Me.optGUB05_01.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB05_01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_01.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB05_01.Properties.Appearance.Options.UseFont = True
        Me.optGUB05_01.Properties.Appearance.Options.UseForeColor = True
        Me.optGUB05_01.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUB05_01.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB05_01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUB05_01.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUB05_01.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_01.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_01.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB05_01.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUB05_01.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUB05_01.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_01.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB05_01.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUB05_01.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUB05_01.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_01.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.optGUB05_01.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB05_01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB05_01.Size = New System.Drawing.Size(120, 25)
        Me.optGUB05_01.TabIndex = 1
        Me.optGUB05_01.Visible = False
        '
        'infoGUB05_02
        '
        Me.infoGUB05_02.Image = CType(resources.GetObject("infoGUB05_02.Image"), System.Drawing.Image)
        Me.infoGUB05_02.Location = New System.Drawing.Point(592, 55)
        Me.infoGUB05_02.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUB05_02.Name = "infoGUB05_02"
        Me.infoGUB05_02.Size = New System.Drawing.Size(14, 14)
        Me.infoGUB05_02.TabIndex = 480
        Me.infoGUB05_02.TabStop = False
        Me.infoGUB05_02.Visible = False
        '
        'lblGUB05_01
        '
        Me.lblGUB05_01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB05_01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB05_01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB05_01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUB05_01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUB05_01.Location = New System.Drawing.Point(435, 55)
        Me.lblGUB05_01.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUB05_01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB05_01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB05_01.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUB05_01.Name = "lblGUB05_01"
        Me.lblGUB05_01.Size = New System.Drawing.Size(152, 14)
        Me.lblGUB05_01.TabIndex = 0
        Me.lblGUB05_01.Text = "Stationäre Wahlleistung"
        Me.lblGUB05_01.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox17.TabIndex = 466
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        '
        'optGUB05_03
        '
        Me.optGUB05_03.Location = New System.Drawing.Point(762, 26)
        Me.optGUB05_03.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB05_03.Name = "optGUB05_03"
        Me.optGUB05_03.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB05_03.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_03.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB05_03.Properties.Appearance.Options.UseFont = True
        Me.optGUB05_03.Properties.Appearance.Options.UseForeColor = True
        Me.optGUB05_03.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUB05_03.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_03.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_03.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB05_03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUB05_03.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUB05_03.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_03.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_03.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_03.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB05_03.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUB05_03.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUB05_03.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_03.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB05_03.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUB05_03.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB05_03.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUB05_03.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUB05_03.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB05_03.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.optGUB05_03.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB05_03.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB05_03.Size = New System.Drawing.Size(120, 25)
        Me.optGUB05_03.TabIndex = 7
        Me.optGUB05_03.Visible = False
        '
        'infoGUB05_03
        '
        Me.infoGUB05_03.Image = CType(resources.GetObject("infoGUB05_03.Image"), System.Drawing.Image)
        Me.infoGUB05_03.Location = New System.Drawing.Point(201, 131)
        Me.infoGUB05_03.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUB05_03.Name = "infoGUB05_03"
        Me.infoGUB05_03.Size = New System.Drawing.Size(14, 14)
        Me.infoGUB05_03.TabIndex = 456
        Me.infoGUB05_03.TabStop = False
        '
        'lblGUB05_03
        '
        Me.lblGUB05_03.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB05_03.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB05_03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB05_03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUB05_03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUB05_03.Location = New System.Drawing.Point(434, 30)
        Me.lblGUB05_03.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUB05_03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB05_03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB05_03.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUB05_03.Name = "lblGUB05_03"
        Me.lblGUB05_03.Size = New System.Drawing.Size(272, 14)
        Me.lblGUB05_03.TabIndex = 6
        Me.lblGUB05_03.Text = "Zusatzheilkosten Druckkammerbehandlung"
        Me.lblGUB05_03.Visible = False
        '
        'lblGUB05_05a
        '
        Me.lblGUB05_05a.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB05_05a.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB05_05a.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB05_05a.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUB05_05a.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUB05_05a.Location = New System.Drawing.Point(12, 131)
        Me.lblGUB05_05a.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUB05_05a.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB05_05a.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB05_05a.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUB05_05a.Name = "lblGUB05_05a"
        Me.lblGUB05_05a.Size = New System.Drawing.Size(184, 14)
        Me.lblGUB05_05a.TabIndex = 13
        Me.lblGUB05_05a.Text = "Reisehilfeleistungen weltweit"
        '
        'grp04Leistungsumfang
        '
        Me.grp04Leistungsumfang.AktivesPanel = False
        Me.grp04Leistungsumfang.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp04Leistungsumfang.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp04Leistungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04Leistungsumfang.Appearance.Options.UseBackColor = True
        Me.grp04Leistungsumfang.Appearance.Options.UseBorderColor = True
        Me.grp04Leistungsumfang.Appearance.Options.UseFont = True
        Me.grp04Leistungsumfang.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04Leistungsumfang.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp04Leistungsumfang.AppearanceCaption.Options.UseFont = True
        Me.grp04Leistungsumfang.AppearanceCaption.Options.UseForeColor = True
        Me.grp04Leistungsumfang.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp04Leistungsumfang.Controls.Add(Me.cmbGUBTagegeldAb)
        Me.grp04Leistungsumfang.Controls.Add(Me.infoGUBKosmOperationen)
        Me.grp04Leistungsumfang.Controls.Add(Me.sufGUBKosmOperationen)
        Me.grp04Leistungsumfang.Controls.Add(Me.curGUBKosmOperationen)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBKosmOperationen)
        Me.grp04Leistungsumfang.Controls.Add(Me.optGUBPartnerrente)
        Me.grp04Leistungsumfang.Controls.Add(Me.infoGUBPartnerrente)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBPartnerrente)
        Me.grp04Leistungsumfang.Controls.Add(Me.infoGUBTagegeld)
        Me.grp04Leistungsumfang.Controls.Add(Me.sufGUBTagegeld)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBTagegeldAb)
        Me.grp04Leistungsumfang.Controls.Add(Me.curGUBTagegeld)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBTagegeld)
        Me.grp04Leistungsumfang.Controls.Add(Me.infoGUBUnfallrente)
        Me.grp04Leistungsumfang.Controls.Add(Me.infoGUBUnfalltod)
        Me.grp04Leistungsumfang.Controls.Add(Me.sufGUBUnfalltod)
        Me.grp04Leistungsumfang.Controls.Add(Me.sufGUBUnfallrente)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBUnfalltod)
        Me.grp04Leistungsumfang.Controls.Add(Me.curGUBUnfallrente)
        Me.grp04Leistungsumfang.Controls.Add(Me.curGUBUnfalltod)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBUnfallrente)
        Me.grp04Leistungsumfang.Controls.Add(Me.infoGUBKrankenhaustagegeld)
        Me.grp04Leistungsumfang.Controls.Add(Me.infoGUBÜbergangsleistung)
        Me.grp04Leistungsumfang.Controls.Add(Me.sufGUBÜbergangsleistung)
        Me.grp04Leistungsumfang.Controls.Add(Me.sufGUBKrankenhaustagegeld)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBÜbergangsleistung)
        Me.grp04Leistungsumfang.Controls.Add(Me.curGUBKrankenhaustagegeld)
        Me.grp04Leistungsumfang.Controls.Add(Me.curGUBÜbergangsleistung)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBKrankenhaustagegeld)
        Me.grp04Leistungsumfang.FireScrollEventOnMouseWheel = True
        Me.grp04Leistungsumfang.Label = "Leistungsumfang"
        Me.grp04Leistungsumfang.Location = New System.Drawing.Point(0, 711)
        Me.grp04Leistungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04Leistungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04Leistungsumfang.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04Leistungsumfang.Name = "grp04Leistungsumfang"
        Me.grp04Leistungsumfang.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04Leistungsumfang.Size = New System.Drawing.Size(910, 276)
        Me.grp04Leistungsumfang.TabIndex = 3
        Me.grp04Leistungsumfang.UseDisabledStatePainter = False
        '
        'cmbGUBTagegeldAb
        '
        Me.cmbGUBTagegeldAb.EditValue = "43. Tag"
        Me.cmbGUBTagegeldAb.Fehlermeldung = Nothing
        Me.cmbGUBTagegeldAb.IsError = False
        Me.cmbGUBTagegeldAb.IsPflichtfeld = False
        Me.cmbGUBTagegeldAb.IsReadOnly = False
        Me.cmbGUBTagegeldAb.Location = New System.Drawing.Point(340, 196)
        Me.cmbGUBTagegeldAb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbGUBTagegeldAb.Name = "cmbGUBTagegeldAb"
        Me.cmbGUBTagegeldAb.OnlyListentries = True
        Me.cmbGUBTagegeldAb.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBTagegeldAb.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBTagegeldAb.Properties.Appearance.Options.UseFont = True
        Me.cmbGUBTagegeldAb.Properties.Appearance.Options.UseForeColor = True
        Me.cmbGUBTagegeldAb.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))

    End Sub

End Class

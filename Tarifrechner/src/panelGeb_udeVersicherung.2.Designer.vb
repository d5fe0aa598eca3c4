Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'bsCalc_Fahrzeuganprall_F
        '
        Me.bsCalc_Fahrzeuganprall_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Fahrzeuganprall_F.EditValue = ""
        Me.bsCalc_Fahrzeuganprall_F.Fehlermeldung = Nothing
        Me.bsCalc_Fahrzeuganprall_F.HideValueByDisabling = False
        Me.bsCalc_Fahrzeuganprall_F.IsError = False
        Me.bsCalc_Fahrzeuganprall_F.IsPflichtfeld = False
        Me.bsCalc_Fahrzeuganprall_F.IsReadOnly = True
        Me.bsCalc_Fahrzeuganprall_F.KillValueByDisabling = True
        Me.bsCalc_Fahrzeuganprall_F.Location = New System.Drawing.Point(340, 85)
        Me.bsCalc_Fahrzeuganprall_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Fahrzeuganprall_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Fahrzeuganprall_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Fahrzeuganprall_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Fahrzeuganprall_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Fahrzeuganprall_F.Name = "bsCalc_Fahrzeuganprall_F"
        Me.bsCalc_Fahrzeuganprall_F.NullByDisabled = True
        Me.bsCalc_Fahrzeuganprall_F.NumericFormat = "n3"
        Me.bsCalc_Fahrzeuganprall_F.Precision = 3
        Me.bsCalc_Fahrzeuganprall_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Fahrzeuganprall_F.Properties.AutoHeight = False
        Me.bsCalc_Fahrzeuganprall_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Fahrzeuganprall_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Fahrzeuganprall_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Fahrzeuganprall_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Fahrzeuganprall_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Fahrzeuganprall_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Fahrzeuganprall_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Fahrzeuganprall_F.Properties.ReadOnly = True
        Me.bsCalc_Fahrzeuganprall_F.Round1000 = False
        Me.bsCalc_Fahrzeuganprall_F.ShowErrorMsg = True
        Me.bsCalc_Fahrzeuganprall_F.ShowZeroValue = False
        Me.bsCalc_Fahrzeuganprall_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Fahrzeuganprall_F.TabIndex = 28
        Me.bsCalc_Fahrzeuganprall_F.TabStop = False
        '
        'chkCalc_Opt3_Elementar
        '
        Me.chkCalc_Opt3_Elementar.Fehlermeldung = Nothing
        Me.chkCalc_Opt3_Elementar.IsError = False
        Me.chkCalc_Opt3_Elementar.IsPflichtfeld = False
        Me.chkCalc_Opt3_Elementar.KillCheckByDisabling = False
        Me.chkCalc_Opt3_Elementar.Location = New System.Drawing.Point(9, 119)
        Me.chkCalc_Opt3_Elementar.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Opt3_Elementar.Name = "chkCalc_Opt3_Elementar"
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.Caption = "Weitere Elementarschäden"
        Me.chkCalc_Opt3_Elementar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt3_Elementar.Size = New System.Drawing.Size(312, 19)
        Me.chkCalc_Opt3_Elementar.TabIndex = 30
        Me.chkCalc_Opt3_Elementar.Tag = "Save"
        Me.chkCalc_Opt3_Elementar.ToolTip = "- nur in Verbindung mit der Sturmversicherung -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wartezeit 1 Monat ab Antragsunterzeichnung!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zürs-Anfrage + Gesamt-Fragebogen Sach." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Annahmevorbehalt durch die Gesellschaft."
        Me.chkCalc_Opt3_Elementar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.chkCalc_Opt3_Elementar.ToolTipTitle = "Weitere Elementarschäden"
        '
        'unitCalc_Unruhen_F
        '
        Me.unitCalc_Unruhen_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Unruhen_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Unruhen_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Unruhen_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Unruhen_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Unruhen_F.Location = New System.Drawing.Point(404, 52)
        Me.unitCalc_Unruhen_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Unruhen_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Unruhen_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Unruhen_F.Name = "unitCalc_Unruhen_F"
        Me.unitCalc_Unruhen_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Unruhen_F.TabIndex = 26
        Me.unitCalc_Unruhen_F.Text = "‰"
        '
        'bsCalc_Unruhen_F
        '
        Me.bsCalc_Unruhen_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Unruhen_F.EditValue = ""
        Me.bsCalc_Unruhen_F.Fehlermeldung = Nothing
        Me.bsCalc_Unruhen_F.HideValueByDisabling = False
        Me.bsCalc_Unruhen_F.IsError = False
        Me.bsCalc_Unruhen_F.IsPflichtfeld = False
        Me.bsCalc_Unruhen_F.IsReadOnly = True
        Me.bsCalc_Unruhen_F.KillValueByDisabling = True
        Me.bsCalc_Unruhen_F.Location = New System.Drawing.Point(340, 49)
        Me.bsCalc_Unruhen_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Unruhen_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Unruhen_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Unruhen_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Unruhen_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Unruhen_F.Name = "bsCalc_Unruhen_F"
        Me.bsCalc_Unruhen_F.NullByDisabled = True
        Me.bsCalc_Unruhen_F.NumericFormat = "n3"
        Me.bsCalc_Unruhen_F.Precision = 3
        Me.bsCalc_Unruhen_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Unruhen_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Unruhen_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Unruhen_F.Properties.AutoHeight = False
        Me.bsCalc_Unruhen_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Unruhen_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Unruhen_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Unruhen_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Unruhen_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Unruhen_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Unruhen_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Unruhen_F.Properties.ReadOnly = True
        Me.bsCalc_Unruhen_F.Round1000 = False
        Me.bsCalc_Unruhen_F.ShowErrorMsg = True
        Me.bsCalc_Unruhen_F.ShowZeroValue = False
        Me.bsCalc_Unruhen_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Unruhen_F.TabIndex = 25
        Me.bsCalc_Unruhen_F.TabStop = False
        '
        'chkCalc_Opt2_Fahrzeuganprall
        '
        Me.chkCalc_Opt2_Fahrzeuganprall.Fehlermeldung = Nothing
        Me.chkCalc_Opt2_Fahrzeuganprall.IsError = False
        Me.chkCalc_Opt2_Fahrzeuganprall.IsPflichtfeld = False
        Me.chkCalc_Opt2_Fahrzeuganprall.KillCheckByDisabling = False
        Me.chkCalc_Opt2_Fahrzeuganprall.Location = New System.Drawing.Point(9, 87)
        Me.chkCalc_Opt2_Fahrzeuganprall.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Opt2_Fahrzeuganprall.Name = "chkCalc_Opt2_Fahrzeuganprall"
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Caption = "Fahrzeuganprall, Rauch, Überschallknall"
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt2_Fahrzeuganprall.Size = New System.Drawing.Size(312, 19)
        Me.chkCalc_Opt2_Fahrzeuganprall.TabIndex = 27
        Me.chkCalc_Opt2_Fahrzeuganprall.Tag = "Save"
        Me.chkCalc_Opt2_Fahrzeuganprall.ToolTip = "genereller Selbstbehalt 2.500 EUR je Schadenfall" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- nur in Verbindung mit der Feuerversicherung -"
        Me.chkCalc_Opt2_Fahrzeuganprall.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.chkCalc_Opt2_Fahrzeuganprall.ToolTipTitle = "Fahrzeuganprall, Rauch, Überschallknall"
        '
        'chkCalc_Opt1_Unruhen
        '
        Me.chkCalc_Opt1_Unruhen.Fehlermeldung = Nothing
        Me.chkCalc_Opt1_Unruhen.IsError = False
        Me.chkCalc_Opt1_Unruhen.IsPflichtfeld = False
        Me.chkCalc_Opt1_Unruhen.KillCheckByDisabling = False
        Me.chkCalc_Opt1_Unruhen.Location = New System.Drawing.Point(9, 51)
        Me.chkCalc_Opt1_Unruhen.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Opt1_Unruhen.Name = "chkCalc_Opt1_Unruhen"
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.Caption = "Innere Unruhen, Streik und Aussperrung, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "böswillige Beschädigung "
        Me.chkCalc_Opt1_Unruhen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt1_Unruhen.Size = New System.Drawing.Size(321, 33)
        Me.chkCalc_Opt1_Unruhen.TabIndex = 24
        Me.chkCalc_Opt1_Unruhen.Tag = "Save"
        Me.chkCalc_Opt1_Unruhen.ToolTip = "genereller Selbstbehalt 2.500 EUR je Schadenfall " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- nur in Verbindung mit der Feuerversicherung -"
        Me.chkCalc_Opt1_Unruhen.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.chkCalc_Opt1_Unruhen.ToolTipTitle = "Innere Unruhen, Streik oder " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aussperrung, böswillige Beschädigung "
        '
        'grp03BS
        '
        Me.grp03BS.AktivesPanel = False
        Me.grp03BS.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp03BS.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp03BS.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03BS.Appearance.Options.UseBackColor = True
        Me.grp03BS.Appearance.Options.UseBorderColor = True
        Me.grp03BS.Appearance.Options.UseFont = True
        Me.grp03BS.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03BS.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp03BS.AppearanceCaption.Options.UseFont = True
        Me.grp03BS.AppearanceCaption.Options.UseForeColor = True
        Me.grp03BS.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03BS.Controls.Add(Me.GenLabel25)
        Me.grp03BS.Controls.Add(Me.GenLabel24)
        Me.grp03BS.Controls.Add(Me.GenLabel3)
        Me.grp03BS.Controls.Add(Me.lblAbweichungGesamt)
        Me.grp03BS.Controls.Add(Me.lblCalcGrundbeitragssatz)
        Me.grp03BS.Controls.Add(Me.perCalc_Abw_GS)
        Me.grp03BS.Controls.Add(Me.lblAnfrage_F)
        Me.grp03BS.Controls.Add(Me.perCalc_Abw_ST)
        Me.grp03BS.Controls.Add(Me.lblAnfrage_ST)
        Me.grp03BS.Controls.Add(Me.unitCalc_Abw_GS)
        Me.grp03BS.Controls.Add(Me.chkCalc_F)
        Me.grp03BS.Controls.Add(Me.perCalc_Abw_LW)
        Me.grp03BS.Controls.Add(Me.lblAnfrage_LW)
        Me.grp03BS.Controls.Add(Me.unitCalc_Abw_ST)
        Me.grp03BS.Controls.Add(Me.bsCalc_GBS_F)
        Me.grp03BS.Controls.Add(Me.unitCalc_Abw_F)
        Me.grp03BS.Controls.Add(Me.unitCalc_GBS_ST)
        Me.grp03BS.Controls.Add(Me.unitCalc_Abw_LW)
        Me.grp03BS.Controls.Add(Me.bsCalc_GBS_ST)
        Me.grp03BS.Controls.Add(Me.unitCalc_GBS_F)
        Me.grp03BS.Controls.Add(Me.perCalc_Abw_F)
        Me.grp03BS.Controls.Add(Me.unitCalc_GBS_LW)
        Me.grp03BS.Controls.Add(Me.bsCalc_GBS_LW)
        Me.grp03BS.Controls.Add(Me.chkCalc_ST)
        Me.grp03BS.Controls.Add(Me.lblAbweichenderGrundbeitrag)
        Me.grp03BS.Controls.Add(Me.chkCalc_LW)
        Me.grp03BS.Controls.Add(Me.unitCalc_ABS_F)
        Me.grp03BS.Controls.Add(Me.bsCalc_ABS_F)
        Me.grp03BS.Controls.Add(Me.bsCalc_ABS_ST)
        Me.grp03BS.Controls.Add(Me.unitCalc_ABS_LW)
        Me.grp03BS.Controls.Add(Me.unitCalc_ABS_ST)
        Me.grp03BS.Controls.Add(Me.bsCalc_ABS_LW)
        Me.grp03BS.FireScrollEventOnMouseWheel = True
        Me.grp03BS.Label = "Grundbeitragssatz"
        Me.grp03BS.Location = New System.Drawing.Point(0, 448)
        Me.grp03BS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03BS.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03BS.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03BS.Name = "grp03BS"
        Me.grp03BS.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03BS.Size = New System.Drawing.Size(910, 213)
        Me.grp03BS.TabIndex = 2
        Me.grp03BS.UseDisabledStatePainter = False
        '
        'GenLabel25
        '
        Me.GenLabel25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GenLabel25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel25.Location = New System.Drawing.Point(13, 166)
        Me.GenLabel25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel25.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel25.Name = "GenLabel25"
        Me.GenLabel25.Size = New System.Drawing.Size(53, 14)
        Me.GenLabel25.TabIndex = 30
        Me.GenLabel25.Text = "Hinweis"
        '
        'GenLabel24
        '
        Me.GenLabel24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GenLabel24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel24.Location = New System.Drawing.Point(12, 188)
        Me.GenLabel24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel24.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel24.Name = "GenLabel24"
        Me.GenLabel24.Size = New System.Drawing.Size(574, 14)
        Me.GenLabel24.TabIndex = 29
        Me.GenLabel24.Text = "Die ausgewählten Gefahren gelten für alle Gebäude auf dem Versicherungsort/Grundst" & _
            "ück."
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel3.Location = New System.Drawing.Point(12, 31)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(163, 14)
        Me.GenLabel3.TabIndex = 0
        Me.GenLabel3.Text = "Zu versichernde Gefahren"
        '
        'lblAbweichungGesamt
        '
        Me.lblAbweichungGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblAbweichungGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAbweichungGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAbweichungGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAbweichungGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAbweichungGesamt.Location = New System.Drawing.Point(12, 127)
        Me.lblAbweichungGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAbweichungGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAbweichungGesamt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAbweichungGesamt.Name = "lblAbweichungGesamt"
        Me.lblAbweichungGesamt.Size = New System.Drawing.Size(132, 14)
        Me.lblAbweichungGesamt.TabIndex = 22
        Me.lblAbweichungGesamt.Text = "Abweichung gesamt"
        '
        'lblCalcGrundbeitragssatz
        '
        Me.lblCalcGrundbeitragssatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcGrundbeitragssatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcGrundbeitragssatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcGrundbeitragssatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcGrundbeitragssatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalcGrundbeitragssatz.Location = New System.Drawing.Point(12, 63)
        Me.lblCalcGrundbeitragssatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcGrundbeitragssatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcGrundbeitragssatz.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcGrundbeitragssatz.Name = "lblCalcGrundbeitragssatz"
        Me.lblCalcGrundbeitragssatz.Size = New System.Drawing.Size(295, 14)
        Me.lblCalcGrundbeitragssatz.TabIndex = 4
        Me.lblCalcGrundbeitragssatz.Text = "Beitragssatz"
        '
        'perCalc_Abw_GS
        '
        Me.perCalc_Abw_GS.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_GS.EditValue = ""
        Me.perCalc_Abw_GS.Fehlermeldung = Nothing
        Me.perCalc_Abw_GS.HideValueByDisabling = False
        Me.perCalc_Abw_GS.IsError = False
        Me.perCalc_Abw_GS.IsPflichtfeld = False
        Me.perCalc_Abw_GS.IsReadOnly = True
        Me.perCalc_Abw_GS.KillValueByDisabling = True
        Me.perCalc_Abw_GS.Location = New System.Drawing.Point(700, 123)
        Me.perCalc_Abw_GS.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Abw_GS.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Abw_GS.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_GS.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Abw_GS.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Abw_GS.Name = "perCalc_Abw_GS"
        Me.perCalc_Abw_GS.NullByDisabled = True
        Me.perCalc_Abw_GS.NumericFormat = "n1"
        Me.perCalc_Abw_GS.Precision = 1
        Me.perCalc_Abw_GS.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Abw_GS.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Abw_GS.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_GS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_GS.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Abw_GS.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Abw_GS.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Abw_GS.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Abw_GS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_GS.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_GS.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_GS.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Abw_GS.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.Options.UseBackColor = True
    End Sub

End Class

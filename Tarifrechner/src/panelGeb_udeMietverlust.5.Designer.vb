Partial Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.perCalc_Zuschlag2_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag2_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag2_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag2_F.Properties.AutoHeight = False
        Me.perCalc_Zuschlag2_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Zuschlag2_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag2_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag2_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag2_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag2_F.Properties.ReadOnly = True
        Me.perCalc_Zuschlag2_F.Round1000 = False
        Me.perCalc_Zuschlag2_F.ShowErrorMsg = True
        Me.perCalc_Zuschlag2_F.ShowZeroValue = False
        Me.perCalc_Zuschlag2_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag2_F.TabIndex = 10
        Me.perCalc_Zuschlag2_F.TabStop = False
        Me.perCalc_Zuschlag2_F.Tag = "Save"
        Me.unitCalc_Zuschlag1_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag1_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag1_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag1_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Zuschlag1_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Zuschlag1_F.Location = New System.Drawing.Point(404, 52)
        Me.unitCalc_Zuschlag1_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag1_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag1_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag1_F.Name = "unitCalc_Zuschlag1_F"
        Me.unitCalc_Zuschlag1_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag1_F.TabIndex = 3
        Me.unitCalc_Zuschlag1_F.Text = "%"
        Me.perCalc_Zuschlag1_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag1_F.EditValue = ""
        Me.perCalc_Zuschlag1_F.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag1_F.HideValueByDisabling = False
        Me.perCalc_Zuschlag1_F.IsError = False
        Me.perCalc_Zuschlag1_F.IsPflichtfeld = False
        Me.perCalc_Zuschlag1_F.IsReadOnly = True
        Me.perCalc_Zuschlag1_F.KillValueByDisabling = True
        Me.perCalc_Zuschlag1_F.Location = New System.Drawing.Point(340, 47)
        Me.perCalc_Zuschlag1_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag1_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag1_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag1_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag1_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag1_F.Name = "perCalc_Zuschlag1_F"
        Me.perCalc_Zuschlag1_F.NullByDisabled = True
        Me.perCalc_Zuschlag1_F.NumericFormat = "n0"
        Me.perCalc_Zuschlag1_F.Precision = 0
        Me.perCalc_Zuschlag1_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag1_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag1_F.Properties.AutoHeight = False
        Me.perCalc_Zuschlag1_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Zuschlag1_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag1_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag1_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag1_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag1_F.Properties.ReadOnly = True
        Me.perCalc_Zuschlag1_F.Round1000 = False
        Me.perCalc_Zuschlag1_F.ShowErrorMsg = True
        Me.perCalc_Zuschlag1_F.ShowZeroValue = False
        Me.perCalc_Zuschlag1_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag1_F.TabIndex = 2
        Me.perCalc_Zuschlag1_F.TabStop = False
        Me.lblCalc_3_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_3_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_3_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_3_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_3_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_3_F.Location = New System.Drawing.Point(340, 27)
        Me.lblCalc_3_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_3_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_3_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_3_F.Name = "lblCalc_3_F"
        Me.lblCalc_3_F.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_3_F.TabIndex = 1
        Me.lblCalc_3_F.Text = "FE"
        Me.lblCalc_3_F.ToolTip = "Feuer"
        Me.lblCalc_3_F.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.chkCalcGefahren_Zuschlag5.Enabled = False
        Me.chkCalcGefahren_Zuschlag5.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag5.IsError = False
        Me.chkCalcGefahren_Zuschlag5.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag5.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag5.Location = New System.Drawing.Point(9, 81)
        Me.chkCalcGefahren_Zuschlag5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag5.Name = "chkCalcGefahren_Zuschlag5"
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag5.Properties.Caption = "Gebäude mit offenen Seiten"
        Me.chkCalcGefahren_Zuschlag5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag5.Size = New System.Drawing.Size(205, 19)
        Me.chkCalcGefahren_Zuschlag5.TabIndex = 6
        Me.chkCalcGefahren_Zuschlag5.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag6.Enabled = False
        Me.chkCalcGefahren_Zuschlag6.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag6.IsError = False
        Me.chkCalcGefahren_Zuschlag6.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag6.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(9, 140)
        Me.chkCalcGefahren_Zuschlag6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag6.Name = "chkCalcGefahren_Zuschlag6"
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.Caption = ""
        Me.chkCalcGefahren_Zuschlag6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(321, 19)
        Me.chkCalcGefahren_Zuschlag6.TabIndex = 23
        Me.chkCalcGefahren_Zuschlag6.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag4.Enabled = False
        Me.chkCalcGefahren_Zuschlag4.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag4.IsError = False
        Me.chkCalcGefahren_Zuschlag4.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag4.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag4.Location = New System.Drawing.Point(9, 209)
        Me.chkCalcGefahren_Zuschlag4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag4.Name = "chkCalcGefahren_Zuschlag4"
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.Caption = "Diskothek, Tanzlokal, usw."
        Me.chkCalcGefahren_Zuschlag4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag4.Size = New System.Drawing.Size(257, 19)
        Me.chkCalcGefahren_Zuschlag4.TabIndex = 16
        Me.chkCalcGefahren_Zuschlag4.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag4.Visible = False
        Me.chkCalcGefahren_Zuschlag2.Enabled = False
        Me.chkCalcGefahren_Zuschlag2.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag2.IsError = False
        Me.chkCalcGefahren_Zuschlag2.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag2.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag2.Location = New System.Drawing.Point(9, 113)
        Me.chkCalcGefahren_Zuschlag2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag2.Name = "chkCalcGefahren_Zuschlag2"
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.Caption = "Angrenzende Weichdachgebäude"
        Me.chkCalcGefahren_Zuschlag2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag2.Size = New System.Drawing.Size(291, 19)
        Me.chkCalcGefahren_Zuschlag2.TabIndex = 9
        Me.chkCalcGefahren_Zuschlag2.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag1.Enabled = False
        Me.chkCalcGefahren_Zuschlag1.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag1.IsError = False
        Me.chkCalcGefahren_Zuschlag1.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag1.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag1.Location = New System.Drawing.Point(9, 49)
        Me.chkCalcGefahren_Zuschlag1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag1.Name = "chkCalcGefahren_Zuschlag1"
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.Caption = "Außenwände Holz und/oder Dach weich"
        Me.chkCalcGefahren_Zuschlag1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag1.Size = New System.Drawing.Size(313, 19)
        Me.chkCalcGefahren_Zuschlag1.TabIndex = 0
        Me.chkCalcGefahren_Zuschlag1.Tag = "Save"
        Me.grp08Beitragsermittlung.AktivesPanel = False
        Me.grp08Beitragsermittlung.Appearance.BackColor = Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp08Beitragsermittlung.Appearance.BorderColor = Global.Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp08Beitragsermittlung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp08Beitragsermittlung.Appearance.Options.UseBackColor = True
        Me.grp08Beitragsermittlung.Appearance.Options.UseBorderColor = True
        Me.grp08Beitragsermittlung.Appearance.Options.UseFont = True
        Me.grp08Beitragsermittlung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp08Beitragsermittlung.AppearanceCaption.ForeColor = Global.Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp08Beitragsermittlung.AppearanceCaption.Options.UseFont = True
        Me.grp08Beitragsermittlung.AppearanceCaption.Options.UseForeColor = True
        Me.grp08Beitragsermittlung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR3)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR4)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curNB_ST)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curBB_ST)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR1)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR2)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curNB_LW)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curBB_LW)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR44)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR43)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curNB_FE)
        Me.grp08Beitragsermittlung.Controls.Add(Me.lblBruttobeitrag)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curBB_FE)
        Me.grp08Beitragsermittlung.Controls.Add(Me.lblNettobeitrag)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel13)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perRZ_ST)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel21)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perRZ_LW)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel22)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perRZ_FE)
        Me.grp08Beitragsermittlung.Controls.Add(Me.lblRisikozuschlag)
        Me.grp08Beitragsermittlung.Controls.Add(Me.lblSondernachlass)
        Me.grp08Beitragsermittlung.Controls.Add(Me.PictureBox5)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel9)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perSN_ST)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel10)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perSN_LW)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel14)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel12)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenNumericEdit3)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel16)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel17)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenNumericEdit5)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel18)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel19)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel20)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenNumericEdit6)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perSN_FE)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel23)
        Me.grp08Beitragsermittlung.FireScrollEventOnMouseWheel = True
        Me.grp08Beitragsermittlung.Label = "Beitragsermittlung"
        Me.grp08Beitragsermittlung.Location = New System.Drawing.Point(0, 1171)
        Me.grp08Beitragsermittlung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp08Beitragsermittlung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp08Beitragsermittlung.Margin = New System.Windows.Forms.Padding(5)
        Me.grp08Beitragsermittlung.Name = "grp08Beitragsermittlung"
        Me.grp08Beitragsermittlung.Padding = New System.Windows.Forms.Padding(5)
        Me.grp08Beitragsermittlung.Size = New System.Drawing.Size(910, 183)
        Me.grp08Beitragsermittlung.TabIndex = 6
        Me.grp08Beitragsermittlung.UseDisabledStatePainter = False
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR3.Location = New System.Drawing.Point(675, 149)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR3.TabIndex = 30
        Me.GenLabelEUR3.Text = "€"
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR4.Location = New System.Drawing.Point(675, 117)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR4.TabIndex = 23
        Me.GenLabelEUR4.Text = "€"
        Me.curNB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNB_ST.EditValue = ""
        Me.curNB_ST.Fehlermeldung = Nothing
    End Sub

End Class

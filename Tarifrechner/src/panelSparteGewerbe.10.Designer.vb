Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'curBU_VSU
        '
        Me.curBU_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBU_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBU_VSU.Properties.AutoHeight = False
        Me.curBU_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curBU_VSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curBU_VSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBU_VSU.Properties.EditFormat.FormatString = "c2"
        Me.curBU_VSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBU_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBU_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBU_VSU.Properties.ValidateOnEnterKey = True
        Me.curBU_VSU.Round1000 = False
        Me.curBU_VSU.ShowErrorMsg = True
        Me.curBU_VSU.ShowZeroValue = False
        Me.curBU_VSU.Size = New System.Drawing.Size(90, 25)
        Me.curBU_VSU.TabIndex = 3
        Me.curBU_VSU.Tag = "Save"
        '
        'curBUVSU
        '
        Me.curBUVSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBUVSU.EditValue = ""
        Me.curBUVSU.Fehlermeldung = Nothing
        Me.curBUVSU.HideValueByDisabling = False
        Me.curBUVSU.IsError = False
        Me.curBUVSU.IsPflichtfeld = False
        Me.curBUVSU.IsReadOnly = True
        Me.curBUVSU.KillValueByDisabling = True
        Me.curBUVSU.Location = New System.Drawing.Point(233, 148)
        Me.curBUVSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curBUVSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBUVSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBUVSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBUVSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBUVSU.Name = "curBUVSU"
        Me.curBUVSU.NullByDisabled = True
        Me.curBUVSU.NumericFormat = "n0"
        Me.curBUVSU.Precision = CType(0, Byte)
        Me.curBUVSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBUVSU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBUVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBUVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBUVSU.Properties.Appearance.Options.UseBackColor = True
        Me.curBUVSU.Properties.Appearance.Options.UseFont = True
        Me.curBUVSU.Properties.Appearance.Options.UseForeColor = True
        Me.curBUVSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curBUVSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBUVSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBUVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBUVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBUVSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBUVSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBUVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBUVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBUVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBUVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBUVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBUVSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBUVSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBUVSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBUVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBUVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBUVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBUVSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBUVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBUVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBUVSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBUVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBUVSU.Properties.AutoHeight = False
        Me.curBUVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBUVSU.Properties.DisplayFormat.FormatString = "n2"
        Me.curBUVSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBUVSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBUVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBUVSU.Properties.ReadOnly = True
        Me.curBUVSU.Round1000 = False
        Me.curBUVSU.ShowErrorMsg = True
        Me.curBUVSU.ShowZeroValue = False
        Me.curBUVSU.Size = New System.Drawing.Size(90, 25)
        Me.curBUVSU.TabIndex = 6
        Me.curBUVSU.TabStop = False
        '
        'lblBUVSU
        '
        Me.lblBUVSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBUVSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBUVSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBUVSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBUVSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBUVSU.Location = New System.Drawing.Point(12, 153)
        Me.lblBUVSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblBUVSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBUVSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBUVSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 0)
        Me.lblBUVSU.Name = "lblBUVSU"
        Me.lblBUVSU.Size = New System.Drawing.Size(184, 14)
        Me.lblBUVSU.TabIndex = 5
        Me.lblBUVSU.Text = "Berechnungsgrundlage"
        '
        'perNachlassHaftzeit
        '
        Me.perNachlassHaftzeit.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perNachlassHaftzeit.EditValue = ""
        Me.perNachlassHaftzeit.Fehlermeldung = Nothing
        Me.perNachlassHaftzeit.HideValueByDisabling = False
        Me.perNachlassHaftzeit.IsError = False
        Me.perNachlassHaftzeit.IsPflichtfeld = False
        Me.perNachlassHaftzeit.IsReadOnly = True
        Me.perNachlassHaftzeit.KillValueByDisabling = True
        Me.perNachlassHaftzeit.Location = New System.Drawing.Point(535, 428)
        Me.perNachlassHaftzeit.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perNachlassHaftzeit.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perNachlassHaftzeit.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perNachlassHaftzeit.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perNachlassHaftzeit.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perNachlassHaftzeit.Name = "perNachlassHaftzeit"
        Me.perNachlassHaftzeit.NullByDisabled = True
        Me.perNachlassHaftzeit.NumericFormat = "n1"
        Me.perNachlassHaftzeit.Precision = CType(1, Byte)
        Me.perNachlassHaftzeit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perNachlassHaftzeit.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perNachlassHaftzeit.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perNachlassHaftzeit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perNachlassHaftzeit.Properties.Appearance.Options.UseBackColor = True
        Me.perNachlassHaftzeit.Properties.Appearance.Options.UseFont = True
        Me.perNachlassHaftzeit.Properties.Appearance.Options.UseForeColor = True
        Me.perNachlassHaftzeit.Properties.Appearance.Options.UseTextOptions = True
        Me.perNachlassHaftzeit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perNachlassHaftzeit.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perNachlassHaftzeit.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perNachlassHaftzeit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perNachlassHaftzeit.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perNachlassHaftzeit.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perNachlassHaftzeit.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perNachlassHaftzeit.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perNachlassHaftzeit.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perNachlassHaftzeit.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perNachlassHaftzeit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perNachlassHaftzeit.Properties.AppearanceFocused.Options.UseFont = True
        Me.perNachlassHaftzeit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perNachlassHaftzeit.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perNachlassHaftzeit.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perNachlassHaftzeit.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perNachlassHaftzeit.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perNachlassHaftzeit.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perNachlassHaftzeit.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perNachlassHaftzeit.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perNachlassHaftzeit.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perNachlassHaftzeit.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perNachlassHaftzeit.Properties.AutoHeight = False
        Me.perNachlassHaftzeit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perNachlassHaftzeit.Properties.DisplayFormat.FormatString = "n2"
        Me.perNachlassHaftzeit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perNachlassHaftzeit.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perNachlassHaftzeit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perNachlassHaftzeit.Properties.ReadOnly = True
        Me.perNachlassHaftzeit.Round1000 = False
        Me.perNachlassHaftzeit.ShowErrorMsg = True
        Me.perNachlassHaftzeit.ShowZeroValue = False
        Me.perNachlassHaftzeit.Size = New System.Drawing.Size(60, 25)
        Me.perNachlassHaftzeit.TabIndex = 24
        Me.perNachlassHaftzeit.TabStop = False
        Me.perNachlassHaftzeit.Visible = False
        '
        'grpCalc_12_Nachlässe
        '
        Me.grpCalc_12_Nachlässe.AktivesPanel = False
        Me.grpCalc_12_Nachlässe.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpCalc_12_Nachlässe.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpCalc_12_Nachlässe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_12_Nachlässe.Appearance.Options.UseBackColor = True
        Me.grpCalc_12_Nachlässe.Appearance.Options.UseBorderColor = True
        Me.grpCalc_12_Nachlässe.Appearance.Options.UseFont = True
        Me.grpCalc_12_Nachlässe.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_12_Nachlässe.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpCalc_12_Nachlässe.AppearanceCaption.Options.UseFont = True
        Me.grpCalc_12_Nachlässe.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalc_12_Nachlässe.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabel4)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.curJNB_FE)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.curJBB_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabelEUR16)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabelEUR17)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabelEUR18)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabelEUR19)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabelEUR25)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabelEUR26)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabelEUR36)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabelEUR37)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.curJBB_FE)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.curJBB_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabel10)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.curJBB_ED)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.curJNB_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabel5)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.curJNB_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabel11)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.curJNB_ED)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.lblDauernachlass)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabel6)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_RiZ_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabel7)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_RiZ_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.GenLabel8)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_RiZ_ED)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_RiZ_F)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.LabelControl21)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.PictureBox12)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.LabelControl22)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitTerrorWEBU)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.PictureBox11)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitTerrorWE)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.bsTerrorWEBU)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.lblTerrorWE)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.lblTerrorWEBU)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.bsTerrorWE)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.LabelControl23)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.LabelControl24)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_BN_F)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.LabelControl25)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_DN_F)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_DN_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_DN_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_DN_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_DN_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_DN_ED)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_DN_ED)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_DN_F)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_SN_F)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_SN_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_SN_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_SN_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_SN_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_SN_ED)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_SN_ED)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_SN_F)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_BN_ED)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.lblExistengruendernachlass)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_EGN_F)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_EGN_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_EGN_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_EGN_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_EGN_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_EGN_ED)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_EGN_ED)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_EGN_F)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_BN_F)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_BN_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.lblBündelnachlass)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_BN_ST)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_BN_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.perCalc_BN_LW)
        Me.grpCalc_12_Nachlässe.Controls.Add(Me.unitCalc_BN_ED)
        Me.grpCalc_12_Nachlässe.Enabled = False
        Me.grpCalc_12_Nachlässe.Label = "Beitragsermittlung"
        Me.grpCalc_12_Nachlässe.Location = New System.Drawing.Point(0, 2808)
        Me.grpCalc_12_Nachlässe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_12_Nachlässe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_12_Nachlässe.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_12_Nachlässe.Name = "grpCalc_12_Nachlässe"
        Me.grpCalc_12_Nachlässe.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_12_Nachlässe.Size = New System.Drawing.Size(944, 347)
        Me.grpCalc_12_Nachlässe.TabIndex = 13
        Me.grpCalc_12_Nachlässe.UseDisabledStatePainter = False
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel4.Location = New System.Drawing.Point(12, 87)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(91, 14)
        Me.GenLabel4.TabIndex = 13
        Me.GenLabel4.Text = "Risikozuschlag"
        '
        'curJNB_FE
        '
        Me.curJNB_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJNB_FE.EditValue = ""
        Me.curJNB_FE.Fehlermeldung = Nothing
        Me.curJNB_FE.HideValueByDisabling = False
        Me.curJNB_FE.IsError = False
        Me.curJNB_FE.IsPflichtfeld = False
        Me.curJNB_FE.IsReadOnly = True
        Me.curJNB_FE.KillValueByDisabling = True
        Me.curJNB_FE.Location = New System.Drawing.Point(340, 280)
        Me.curJNB_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curJNB_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJNB_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJNB_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJNB_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJNB_FE.Name = "curJNB_FE"
        Me.curJNB_FE.NullByDisabled = True
        Me.curJNB_FE.NumericFormat = "n2"
        Me.curJNB_FE.Precision = CType(2, Byte)
        Me.curJNB_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJNB_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJNB_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJNB_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curJNB_FE.Properties.Appearance.Options.UseFont = True
        Me.curJNB_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curJNB_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curJNB_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJNB_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJNB_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJNB_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJNB_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJNB_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJNB_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJNB_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJNB_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJNB_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJNB_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJNB_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJNB_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJNB_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJNB_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJNB_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJNB_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJNB_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJNB_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJNB_FE.Properties.AutoHeight = False
        Me.curJNB_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJNB_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curJNB_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJNB_FE.Properties.EditFormat.FormatString = "c2"
        Me.curJNB_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJNB_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJNB_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJNB_FE.Properties.ReadOnly = True
        Me.curJNB_FE.Round1000 = False
        Me.curJNB_FE.ShowErrorMsg = True
        Me.curJNB_FE.ShowZeroValue = False
        Me.curJNB_FE.Size = New System.Drawing.Size(90, 25)
        Me.curJNB_FE.TabIndex = 56
        Me.curJNB_FE.TabStop = False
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
        Me.curJBB_ST.Location = New System.Drawing.Point(700, 313)
        Me.curJBB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curJBB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_ST.Name = "curJBB_ST"
        Me.curJBB_ST.NullByDisabled = True
        Me.curJBB_ST.NumericFormat = "n2"
        Me.curJBB_ST.Precision = CType(2, Byte)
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
        Me.GenLabelEUR16.Location = New System.Drawing.Point(795, 318)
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
        Me.GenLabelEUR17.Location = New System.Drawing.Point(795, 285)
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
        Me.GenLabelEUR18.Location = New System.Drawing.Point(675, 318)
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
        Me.GenLabelEUR19.Location = New System.Drawing.Point(675, 285)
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
        Me.GenLabelEUR25.Location = New System.Drawing.Point(555, 318)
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
        Me.GenLabelEUR26.Location = New System.Drawing.Point(555, 285)
        Me.GenLabelEUR26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    End Sub

End Class

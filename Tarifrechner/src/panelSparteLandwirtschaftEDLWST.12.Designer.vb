Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteLandwirtschaftEDLWST))
        Me.curCalc_EE_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_ED.Name = "curCalc_EE_ED"
        Me.curCalc_EE_ED.NullByDisabled = True
        Me.curCalc_EE_ED.NumericFormat = "n2"
        Me.curCalc_EE_ED.Precision = 2
        Me.curCalc_EE_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ED.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_ED.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_ED.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_ED.Properties.AutoHeight = False
        Me.curCalc_EE_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_ED.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_ED.Properties.ReadOnly = True
        Me.curCalc_EE_ED.Round1000 = False
        Me.curCalc_EE_ED.ShowErrorMsg = True
        Me.curCalc_EE_ED.ShowZeroValue = False
        Me.curCalc_EE_ED.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_ED.TabIndex = 46
        Me.curCalc_EE_ED.TabStop = False
        '
        'grp05_Bruchteilrabatt
        '
        Me.grp05_Bruchteilrabatt.AktivesPanel = False
        Me.grp05_Bruchteilrabatt.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp05_Bruchteilrabatt.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp05_Bruchteilrabatt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05_Bruchteilrabatt.Appearance.Options.UseBackColor = True
        Me.grp05_Bruchteilrabatt.Appearance.Options.UseBorderColor = True
        Me.grp05_Bruchteilrabatt.Appearance.Options.UseFont = True
        Me.grp05_Bruchteilrabatt.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05_Bruchteilrabatt.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp05_Bruchteilrabatt.AppearanceCaption.Options.UseFont = True
        Me.grp05_Bruchteilrabatt.AppearanceCaption.Options.UseForeColor = True
        Me.grp05_Bruchteilrabatt.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.GenLabelEUR22)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.GenLabelEUR23)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.GenLabelEUR24)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.grp08_BesondereEinschlüsse)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.curBTVSeST)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.curBTVSeLW)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.lblBruchteilVSe)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.curBTVSeED)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.cmbCalc_BTR_ST)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.lblBruchteilrabatt)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.cmbCalc_BTR_LW)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.cmbCalc_BTR_ED)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.LabelControl10)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.LabelControl13)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.LabelControl14)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.unitCalc_BTR_ST)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.perCalc_BTR_ST)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.unitCalc_BTR_LW)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.perCalc_BTR_LW)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.unitCalc_BTR_ED)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.perCalc_BTR_ED)
        Me.grp05_Bruchteilrabatt.Controls.Add(Me.lblBruchteil)
        Me.grp05_Bruchteilrabatt.Enabled = False
        Me.grp05_Bruchteilrabatt.Label = "Bruchteilrabatt für VSe ab 500.000 € (gemäß Ziffer 3.1.3)"
        Me.grp05_Bruchteilrabatt.Location = New System.Drawing.Point(0, 879)
        Me.grp05_Bruchteilrabatt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05_Bruchteilrabatt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05_Bruchteilrabatt.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05_Bruchteilrabatt.Name = "grp05_Bruchteilrabatt"
        Me.grp05_Bruchteilrabatt.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05_Bruchteilrabatt.Size = New System.Drawing.Size(944, 151)
        Me.grp05_Bruchteilrabatt.TabIndex = 14
        Me.grp05_Bruchteilrabatt.UseDisabledStatePainter = False
        Me.grp05_Bruchteilrabatt.Visible = False
        '
        'GenLabelEUR22
        '
        Me.GenLabelEUR22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR22.Location = New System.Drawing.Point(705, 84)
        Me.GenLabelEUR22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR22.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR22.Name = "GenLabelEUR22"
        Me.GenLabelEUR22.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR22.TabIndex = 464
        Me.GenLabelEUR22.Text = "€"
        '
        'GenLabelEUR23
        '
        Me.GenLabelEUR23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR23.Location = New System.Drawing.Point(585, 84)
        Me.GenLabelEUR23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR23.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR23.Name = "GenLabelEUR23"
        Me.GenLabelEUR23.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR23.TabIndex = 463
        Me.GenLabelEUR23.Text = "€"
        '
        'GenLabelEUR24
        '
        Me.GenLabelEUR24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR24.Location = New System.Drawing.Point(465, 84)
        Me.GenLabelEUR24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR24.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR24.Name = "GenLabelEUR24"
        Me.GenLabelEUR24.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR24.TabIndex = 462
        Me.GenLabelEUR24.Text = "€"
        '
        'grp08_BesondereEinschlüsse
        '
        Me.grp08_BesondereEinschlüsse.AktivesPanel = False
        Me.grp08_BesondereEinschlüsse.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp08_BesondereEinschlüsse.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp08_BesondereEinschlüsse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp08_BesondereEinschlüsse.Appearance.Options.UseBackColor = True
        Me.grp08_BesondereEinschlüsse.Appearance.Options.UseBorderColor = True
        Me.grp08_BesondereEinschlüsse.Appearance.Options.UseFont = True
        Me.grp08_BesondereEinschlüsse.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp08_BesondereEinschlüsse.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp08_BesondereEinschlüsse.AppearanceCaption.Options.UseFont = True
        Me.grp08_BesondereEinschlüsse.AppearanceCaption.Options.UseForeColor = True
        Me.grp08_BesondereEinschlüsse.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.PictureBox25)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.PictureBox24)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.PictureBox8)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR32)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.PictureBox7)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.PictureBox5)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.PictureBox6)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR31)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc346_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR30)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR29)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR28)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR27)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc346_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc346_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc346_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc346_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc346_ED)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc346_ED)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc346_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc346_ED)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc345_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc345_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc345_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc345_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc345_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc345_ED)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc345_ED)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc345_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc345_ED)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.LabelControl54)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.lblCalc346)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.LabelControl53)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.lblCalc345)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.curCalc346_VSU)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.lblCalc344_VSU)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.curCalc345_VSU)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.curCalc344_VSU)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.lblCalc344)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc344_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc344_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc344_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.curCalc343_VSU)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.lblCalc343)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc343_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc343_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.curCalc342_VSU)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc343_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.lblCalc342)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc342_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc342_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc342_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc342_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc342_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc342_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.curCalc341_VSU)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.LabelControl16)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.lblCalc341)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc341_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc341_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc341_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc341_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc341_ST)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.unitCalc341_ED)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.bsCalc341_ED)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc341_LW)
        Me.grp08_BesondereEinschlüsse.Controls.Add(Me.chkCalc341_ED)
        Me.grp08_BesondereEinschlüsse.Enabled = False
        Me.grp08_BesondereEinschlüsse.Label = "Beitragssätze für besondere Einschlüsse (gemäß Ziffer 3.4)"
        Me.grp08_BesondereEinschlüsse.Location = New System.Drawing.Point(0, 0)
        Me.grp08_BesondereEinschlüsse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp08_BesondereEinschlüsse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp08_BesondereEinschlüsse.Margin = New System.Windows.Forms.Padding(5)
        Me.grp08_BesondereEinschlüsse.Name = "grp08_BesondereEinschlüsse"
        Me.grp08_BesondereEinschlüsse.Padding = New System.Windows.Forms.Padding(5)
        Me.grp08_BesondereEinschlüsse.Size = New System.Drawing.Size(944, 286)
        Me.grp08_BesondereEinschlüsse.TabIndex = 17
        Me.grp08_BesondereEinschlüsse.UseDisabledStatePainter = False
        Me.grp08_BesondereEinschlüsse.Visible = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(211, 251)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox25.TabIndex = 475
        Me.PictureBox25.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(211, 219)
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox24.TabIndex = 474
        Me.PictureBox24.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(211, 177)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox8.TabIndex = 473
        Me.PictureBox8.TabStop = False
        '
        'GenLabelEUR32
        '
        Me.GenLabelEUR32.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR32.Location = New System.Drawing.Point(318, 251)
        Me.GenLabelEUR32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR32.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR32.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR32.Name = "GenLabelEUR32"
        Me.GenLabelEUR32.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR32.TabIndex = 469
        Me.GenLabelEUR32.Text = "€"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(211, 135)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox7.TabIndex = 472
        Me.PictureBox7.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(211, 62)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 470
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(211, 96)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox6.TabIndex = 471
        Me.PictureBox6.TabStop = False
        '
        'GenLabelEUR31
        '
        Me.GenLabelEUR31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR31.Location = New System.Drawing.Point(318, 219)
        Me.GenLabelEUR31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR31.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR31.Name = "GenLabelEUR31"
        Me.GenLabelEUR31.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR31.TabIndex = 468
        Me.GenLabelEUR31.Text = "€"
        '
        'unitCalc346_ST
        '
        Me.unitCalc346_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc346_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc346_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc346_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc346_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc346_ST.Location = New System.Drawing.Point(708, 251)
        Me.unitCalc346_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc346_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc346_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc346_ST.Name = "unitCalc346_ST"
        Me.unitCalc346_ST.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc346_ST.TabIndex = 68
        Me.unitCalc346_ST.Text = "‰"
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR30.Location = New System.Drawing.Point(318, 177)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR30.TabIndex = 467
        Me.GenLabelEUR30.Text = "€"
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR29.Location = New System.Drawing.Point(318, 133)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR29.TabIndex = 466
        Me.GenLabelEUR29.Text = "€"
        '
        'GenLabelEUR28
        '
        Me.GenLabelEUR28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR28.Location = New System.Drawing.Point(318, 95)
        Me.GenLabelEUR28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR28.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR28.Name = "GenLabelEUR28"
        Me.GenLabelEUR28.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR28.TabIndex = 465
        Me.GenLabelEUR28.Text = "€"
        '
        'GenLabelEUR27
        '
        Me.GenLabelEUR27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR27.Location = New System.Drawing.Point(318, 62)
        Me.GenLabelEUR27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR27.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR27.Name = "GenLabelEUR27"
        Me.GenLabelEUR27.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR27.TabIndex = 464
        Me.GenLabelEUR27.Text = "€"
        '
        'bsCalc346_ST
        '
        Me.bsCalc346_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc346_ST.EditValue = ""
        Me.bsCalc346_ST.Enabled = False
        Me.bsCalc346_ST.Fehlermeldung = Nothing
        Me.bsCalc346_ST.HideValueByDisabling = True
        Me.bsCalc346_ST.IsError = False
        Me.bsCalc346_ST.IsPflichtfeld = False
        Me.bsCalc346_ST.IsReadOnly = False
        Me.bsCalc346_ST.KillValueByDisabling = False
        Me.bsCalc346_ST.Location = New System.Drawing.Point(644, 246)
        Me.bsCalc346_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc346_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc346_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc346_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc346_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc346_ST.Name = "bsCalc346_ST"
        Me.bsCalc346_ST.NullByDisabled = True
        Me.bsCalc346_ST.NumericFormat = "n2"
        Me.bsCalc346_ST.Precision = 2
        Me.bsCalc346_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc346_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc346_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc346_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc346_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc346_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc346_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc346_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc346_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc346_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc346_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc346_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc346_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc346_ST.Properties.AutoHeight = False
        Me.bsCalc346_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc346_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc346_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc346_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc346_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc346_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc346_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc346_ST.Round1000 = False
        Me.bsCalc346_ST.ShowErrorMsg = True
        Me.bsCalc346_ST.ShowZeroValue = False
        Me.bsCalc346_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc346_ST.TabIndex = 67
        Me.bsCalc346_ST.Tag = "Save"
        '
        'chkCalc346_ST
        '
        Me.chkCalc346_ST.Fehlermeldung = Nothing
        Me.chkCalc346_ST.IsError = False
        Me.chkCalc346_ST.IsPflichtfeld = False
        Me.chkCalc346_ST.KillCheckByDisabling = False
        Me.chkCalc346_ST.Location = New System.Drawing.Point(620, 249)
        Me.chkCalc346_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc346_ST.Name = "chkCalc346_ST"
        Me.chkCalc346_ST.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc346_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_ST.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc346_ST.Properties.Appearance.Options.UseFont = True
        Me.chkCalc346_ST.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc346_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc346_ST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc346_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc346_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc346_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc346_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc346_ST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc346_ST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_ST.Properties.AutoWidth = True
        Me.chkCalc346_ST.Properties.Caption = ""
        Me.chkCalc346_ST.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc346_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc346_ST.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc346_ST.TabIndex = 66
        Me.chkCalc346_ST.Tag = "Save"
        Me.chkCalc346_ST.ToolTip = "Sturm/Hagel"
    End Sub

End Class

Partial Class ucPanelUmwelthaftpflicht
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPanelUmwelthaftpflicht))

        '
        'chkRisiko873100
        '
        Me.chkRisiko873100.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873100.Properties.AutoWidth = True
        Me.chkRisiko873100.Properties.Caption = "Lagerung von Pflanzenölen, Wagnis 873100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkRisiko873100.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkRisiko873100.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRisiko873100.Size = New System.Drawing.Size(302, 19)
        Me.chkRisiko873100.TabIndex = 38
        '
        'suffixUHVWasserBeitrag03
        '
        Me.suffixUHVWasserBeitrag03.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.suffixUHVWasserBeitrag03.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixUHVWasserBeitrag03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixUHVWasserBeitrag03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixUHVWasserBeitrag03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixUHVWasserBeitrag03.Location = New System.Drawing.Point(902, 265)
        Me.suffixUHVWasserBeitrag03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixUHVWasserBeitrag03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixUHVWasserBeitrag03.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixUHVWasserBeitrag03.Name = "suffixUHVWasserBeitrag03"
        Me.suffixUHVWasserBeitrag03.Size = New System.Drawing.Size(7, 13)
        Me.suffixUHVWasserBeitrag03.TabIndex = 37
        Me.suffixUHVWasserBeitrag03.Text = "€"
        '
        'lblUHVWasserBeitrag03
        '
        Me.lblUHVWasserBeitrag03.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblUHVWasserBeitrag03.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblUHVWasserBeitrag03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblUHVWasserBeitrag03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblUHVWasserBeitrag03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUHVWasserBeitrag03.Location = New System.Drawing.Point(683, 265)
        Me.lblUHVWasserBeitrag03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblUHVWasserBeitrag03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblUHVWasserBeitrag03.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.lblUHVWasserBeitrag03.Name = "lblUHVWasserBeitrag03"
        Me.lblUHVWasserBeitrag03.Size = New System.Drawing.Size(125, 16)
        Me.lblUHVWasserBeitrag03.TabIndex = 35
        Me.lblUHVWasserBeitrag03.Text = "Jahresnettobeitrag"
        '
        'objRisiko873100
        '
        Me.objRisiko873100.AllowDelete = True
        Me.objRisiko873100.AllowEdit = False
        Me.objRisiko873100.BackColor = System.Drawing.Color.Transparent
        Me.objRisiko873100.Enabled = False
        Me.objRisiko873100.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objRisiko873100.LfdNummer = 1
        Me.objRisiko873100.Location = New System.Drawing.Point(37, 292)
        Me.objRisiko873100.ManuellerBS = False
        Me.objRisiko873100.Name = "objRisiko873100"
        Me.objRisiko873100.RisikoZuschlagSatz = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objRisiko873100.ShowCaptionLine = True
        Me.objRisiko873100.ShowDataRow = True
        Me.objRisiko873100.Size = New System.Drawing.Size(855, 60)
        Me.objRisiko873100.SonderNachlassSatz = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objRisiko873100.TabIndex = 39
        Me.objRisiko873100.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        '
        'curRisiko873100Beitrag
        '
        Me.curRisiko873100Beitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRisiko873100Beitrag.EditValue = ""
        Me.curRisiko873100Beitrag.Fehlermeldung = Nothing
        Me.curRisiko873100Beitrag.HideValueByDisabling = False
        Me.curRisiko873100Beitrag.IsError = False
        Me.curRisiko873100Beitrag.IsPflichtfeld = False
        Me.curRisiko873100Beitrag.IsReadOnly = True
        Me.curRisiko873100Beitrag.KillValueByDisabling = True
        Me.curRisiko873100Beitrag.Location = New System.Drawing.Point(818, 261)
        Me.curRisiko873100Beitrag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 3)
        Me.curRisiko873100Beitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRisiko873100Beitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRisiko873100Beitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRisiko873100Beitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRisiko873100Beitrag.Name = "curRisiko873100Beitrag"
        Me.curRisiko873100Beitrag.NullByDisabled = True
        Me.curRisiko873100Beitrag.NumericFormat = "n2"
        Me.curRisiko873100Beitrag.Precision = 2
        Me.curRisiko873100Beitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRisiko873100Beitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curRisiko873100Beitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRisiko873100Beitrag.Properties.Appearance.Options.UseFont = True
        Me.curRisiko873100Beitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curRisiko873100Beitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curRisiko873100Beitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRisiko873100Beitrag.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisiko873100Beitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curRisiko873100Beitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curRisiko873100Beitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRisiko873100Beitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRisiko873100Beitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRisiko873100Beitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRisiko873100Beitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRisiko873100Beitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisiko873100Beitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curRisiko873100Beitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRisiko873100Beitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRisiko873100Beitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRisiko873100Beitrag.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curRisiko873100Beitrag.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisiko873100Beitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curRisiko873100Beitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curRisiko873100Beitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRisiko873100Beitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRisiko873100Beitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRisiko873100Beitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRisiko873100Beitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRisiko873100Beitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRisiko873100Beitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRisiko873100Beitrag.Properties.AutoHeight = False
        Me.curRisiko873100Beitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRisiko873100Beitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRisiko873100Beitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRisiko873100Beitrag.Properties.ReadOnly = True
        Me.curRisiko873100Beitrag.Round1000 = False
        Me.curRisiko873100Beitrag.ShowErrorMsg = True
        Me.curRisiko873100Beitrag.ShowZeroValue = False
        Me.curRisiko873100Beitrag.Size = New System.Drawing.Size(80, 25)
        Me.curRisiko873100Beitrag.TabIndex = 36
        Me.curRisiko873100Beitrag.TabStop = False
        '
        'lblUHVWasser01
        '
        Me.lblUHVWasser01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblUHVWasser01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblUHVWasser01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblUHVWasser01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblUHVWasser01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblUHVWasser01.Location = New System.Drawing.Point(38, 35)
        Me.lblUHVWasser01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblUHVWasser01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblUHVWasser01.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblUHVWasser01.Name = "lblUHVWasser01"
        Me.lblUHVWasser01.Size = New System.Drawing.Size(147, 28)
        Me.lblUHVWasser01.TabIndex = 0
        Me.lblUHVWasser01.Text = "Sonstige Umweltrisiken" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Risikobaustein 1.2.1)"
        '
        'chkRisiko873200
        '
        Me.chkRisiko873200.Fehlermeldung = Nothing
        Me.chkRisiko873200.IsError = False
        Me.chkRisiko873200.IsPflichtfeld = False
        Me.chkRisiko873200.KillCheckByDisabling = True
        Me.chkRisiko873200.Location = New System.Drawing.Point(17, 187)
        Me.chkRisiko873200.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkRisiko873200.Name = "chkRisiko873200"
        Me.chkRisiko873200.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkRisiko873200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873200.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873200.Properties.Appearance.Options.UseBackColor = True
        Me.chkRisiko873200.Properties.Appearance.Options.UseFont = True
        Me.chkRisiko873200.Properties.Appearance.Options.UseForeColor = True
        Me.chkRisiko873200.Properties.Appearance.Options.UseTextOptions = True
        Me.chkRisiko873200.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873200.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873200.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873200.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkRisiko873200.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkRisiko873200.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkRisiko873200.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873200.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873200.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873200.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkRisiko873200.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkRisiko873200.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkRisiko873200.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873200.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko873200.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko873200.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkRisiko873200.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkRisiko873200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkRisiko873200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko873200.Properties.AutoWidth = True
        Me.chkRisiko873200.Properties.Caption = "Erweiterung der Gebindedeckung, Wagnis 873200"
        Me.chkRisiko873200.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkRisiko873200.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRisiko873200.Size = New System.Drawing.Size(341, 19)
        Me.chkRisiko873200.TabIndex = 34
        '
        'cmdAddUHVWasser01
        '
        Me.cmdAddUHVWasser01.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddUHVWasser01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdAddUHVWasser01.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddUHVWasser01.Appearance.Options.UseBackColor = True
        Me.cmdAddUHVWasser01.Appearance.Options.UseFont = True
        Me.cmdAddUHVWasser01.Appearance.Options.UseForeColor = True
        Me.cmdAddUHVWasser01.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddUHVWasser01.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAddUHVWasser01.Enabled = False
        Me.cmdAddUHVWasser01.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAddUHVWasser01.Location = New System.Drawing.Point(527, 146)
        Me.cmdAddUHVWasser01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddUHVWasser01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddUHVWasser01.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdAddUHVWasser01.Name = "cmdAddUHVWasser01"
        Me.cmdAddUHVWasser01.Size = New System.Drawing.Size(133, 20)
        Me.cmdAddUHVWasser01.TabIndex = 33
        Me.cmdAddUHVWasser01.Text = "Zeile hinzufügen"
        '
        'infoUSV02Anlagen
        '
        Me.infoUSV02Anlagen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoUSV02Anlagen.Image = CType(resources.GetObject("infoUSV02Anlagen.Image"), System.Drawing.Image)
        Me.infoUSV02Anlagen.Location = New System.Drawing.Point(923, 18)
        Me.infoUSV02Anlagen.Margin = New System.Windows.Forms.Padding(0)
        Me.infoUSV02Anlagen.Name = "infoUSV02Anlagen"
        Me.infoUSV02Anlagen.Size = New System.Drawing.Size(14, 14)
        Me.infoUSV02Anlagen.TabIndex = 23
        Me.infoUSV02Anlagen.TabStop = False
        Me.infoUSV02Anlagen.Visible = False
        '
        'chkUHVWasser01
        '
        Me.chkUHVWasser01.Fehlermeldung = Nothing
        Me.chkUHVWasser01.IsError = False
        Me.chkUHVWasser01.IsPflichtfeld = False
        Me.chkUHVWasser01.KillCheckByDisabling = True
        Me.chkUHVWasser01.Location = New System.Drawing.Point(17, 33)
        Me.chkUHVWasser01.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkUHVWasser01.Name = "chkUHVWasser01"
        Me.chkUHVWasser01.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkUHVWasser01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUHVWasser01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkUHVWasser01.Properties.Appearance.Options.UseBackColor = True
        Me.chkUHVWasser01.Properties.Appearance.Options.UseFont = True
        Me.chkUHVWasser01.Properties.Appearance.Options.UseForeColor = True
        Me.chkUHVWasser01.Properties.Appearance.Options.UseTextOptions = True
        Me.chkUHVWasser01.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUHVWasser01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUHVWasser01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkUHVWasser01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkUHVWasser01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkUHVWasser01.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkUHVWasser01.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUHVWasser01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUHVWasser01.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkUHVWasser01.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkUHVWasser01.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkUHVWasser01.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkUHVWasser01.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUHVWasser01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUHVWasser01.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkUHVWasser01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkUHVWasser01.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkUHVWasser01.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkUHVWasser01.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUHVWasser01.Properties.Caption = ""
        Me.chkUHVWasser01.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkUHVWasser01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkUHVWasser01.Size = New System.Drawing.Size(453, 19)
        Me.chkUHVWasser01.TabIndex = 24
        '
        'suffixUHVWasserBeitrag02
        '
        Me.suffixUHVWasserBeitrag02.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.suffixUHVWasserBeitrag02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixUHVWasserBeitrag02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixUHVWasserBeitrag02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixUHVWasserBeitrag02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixUHVWasserBeitrag02.Location = New System.Drawing.Point(902, 191)
        Me.suffixUHVWasserBeitrag02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixUHVWasserBeitrag02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixUHVWasserBeitrag02.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixUHVWasserBeitrag02.Name = "suffixUHVWasserBeitrag02"
        Me.suffixUHVWasserBeitrag02.Size = New System.Drawing.Size(7, 13)
        Me.suffixUHVWasserBeitrag02.TabIndex = 22
        Me.suffixUHVWasserBeitrag02.Text = "€"
        '
        'objDetailUHVUSVSonstigeUmweltrisiken1
        '
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.AllowDelete = True
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.AllowEdit = False
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.BackColor = System.Drawing.Color.Transparent
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.Enabled = False
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.LfdNummer = 1
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.Location = New System.Drawing.Point(37, 78)
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.Name = "objDetailUHVUSVSonstigeUmweltrisiken1"
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.ShowCaptionLine = True
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.ShowDataRow = True
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.Size = New System.Drawing.Size(855, 60)
        Me.objDetailUHVUSVSonstigeUmweltrisiken1.TabIndex = 25
        '
        'curRisiko873200Beitrag
        '
        Me.curRisiko873200Beitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRisiko873200Beitrag.EditValue = ""
        Me.curRisiko873200Beitrag.Enabled = False
        Me.curRisiko873200Beitrag.Fehlermeldung = Nothing
        Me.curRisiko873200Beitrag.HideValueByDisabling = False
        Me.curRisiko873200Beitrag.IsError = False
        Me.curRisiko873200Beitrag.IsPflichtfeld = False
        Me.curRisiko873200Beitrag.IsReadOnly = False
        Me.curRisiko873200Beitrag.KillValueByDisabling = True
        Me.curRisiko873200Beitrag.Location = New System.Drawing.Point(818, 185)
        Me.curRisiko873200Beitrag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 15)
        Me.curRisiko873200Beitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRisiko873200Beitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRisiko873200Beitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRisiko873200Beitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRisiko873200Beitrag.Name = "curRisiko873200Beitrag"
        Me.curRisiko873200Beitrag.NullByDisabled = True
        Me.curRisiko873200Beitrag.NumericFormat = "n2"
        Me.curRisiko873200Beitrag.Precision = 2
        Me.curRisiko873200Beitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRisiko873200Beitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curRisiko873200Beitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRisiko873200Beitrag.Properties.Appearance.Options.UseFont = True
        Me.curRisiko873200Beitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curRisiko873200Beitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curRisiko873200Beitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curRisiko873200Beitrag.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisiko873200Beitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curRisiko873200Beitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curRisiko873200Beitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRisiko873200Beitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRisiko873200Beitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRisiko873200Beitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRisiko873200Beitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRisiko873200Beitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisiko873200Beitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curRisiko873200Beitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRisiko873200Beitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRisiko873200Beitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRisiko873200Beitrag.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curRisiko873200Beitrag.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curRisiko873200Beitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curRisiko873200Beitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curRisiko873200Beitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRisiko873200Beitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRisiko873200Beitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRisiko873200Beitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRisiko873200Beitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRisiko873200Beitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRisiko873200Beitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRisiko873200Beitrag.Properties.AutoHeight = False
        Me.curRisiko873200Beitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curRisiko873200Beitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRisiko873200Beitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRisiko873200Beitrag.Round1000 = False
        Me.curRisiko873200Beitrag.ShowErrorMsg = True
        Me.curRisiko873200Beitrag.ShowZeroValue = False
        Me.curRisiko873200Beitrag.Size = New System.Drawing.Size(80, 25)
        Me.curRisiko873200Beitrag.TabIndex = 21
        '
        'suffixUHVWasserBeitrag01
        '
        Me.suffixUHVWasserBeitrag01.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.suffixUHVWasserBeitrag01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixUHVWasserBeitrag01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixUHVWasserBeitrag01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixUHVWasserBeitrag01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixUHVWasserBeitrag01.Location = New System.Drawing.Point(902, 35)
        Me.suffixUHVWasserBeitrag01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixUHVWasserBeitrag01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixUHVWasserBeitrag01.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixUHVWasserBeitrag01.Name = "suffixUHVWasserBeitrag01"
        Me.suffixUHVWasserBeitrag01.Size = New System.Drawing.Size(7, 13)
        Me.suffixUHVWasserBeitrag01.TabIndex = 22
        Me.suffixUHVWasserBeitrag01.Text = "€"
        '
        'lblUHVWasserBeitrag02
        '
        Me.lblUHVWasserBeitrag02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblUHVWasserBeitrag02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblUHVWasserBeitrag02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblUHVWasserBeitrag02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblUHVWasserBeitrag02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUHVWasserBeitrag02.Location = New System.Drawing.Point(683, 189)
        Me.lblUHVWasserBeitrag02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblUHVWasserBeitrag02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblUHVWasserBeitrag02.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.lblUHVWasserBeitrag02.Name = "lblUHVWasserBeitrag02"
        Me.lblUHVWasserBeitrag02.Size = New System.Drawing.Size(125, 16)
        Me.lblUHVWasserBeitrag02.TabIndex = 20
        Me.lblUHVWasserBeitrag02.Text = "Jahresnettobeitrag"
        '
        'lblUHVWasserBeitrag01
        '
        Me.lblUHVWasserBeitrag01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblUHVWasserBeitrag01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblUHVWasserBeitrag01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblUHVWasserBeitrag01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblUHVWasserBeitrag01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUHVWasserBeitrag01.Location = New System.Drawing.Point(683, 35)
        Me.lblUHVWasserBeitrag01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblUHVWasserBeitrag01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblUHVWasserBeitrag01.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.lblUHVWasserBeitrag01.Name = "lblUHVWasserBeitrag01"
        Me.lblUHVWasserBeitrag01.Size = New System.Drawing.Size(125, 16)
        Me.lblUHVWasserBeitrag01.TabIndex = 20
        Me.lblUHVWasserBeitrag01.Text = "Jahresnettobeitrag"
        '
        'cmbRisiko873200
        '
        Me.cmbRisiko873200.EditValue = ""
        Me.cmbRisiko873200.Enabled = False
        Me.cmbRisiko873200.Fehlermeldung = Nothing
        Me.cmbRisiko873200.IsError = False
        Me.cmbRisiko873200.IsPflichtfeld = False
        Me.cmbRisiko873200.IsReadOnly = False
        Me.cmbRisiko873200.Location = New System.Drawing.Point(37, 217)
        Me.cmbRisiko873200.Margin = New System.Windows.Forms.Padding(10, 4, 10, 15)
        Me.cmbRisiko873200.Name = "cmbRisiko873200"
        Me.cmbRisiko873200.OnlyListentries = True
        Me.cmbRisiko873200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbRisiko873200.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbRisiko873200.Properties.Appearance.Options.UseFont = True
        Me.cmbRisiko873200.Properties.Appearance.Options.UseForeColor = True
        Me.cmbRisiko873200.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbRisiko873200.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbRisiko873200.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbRisiko873200.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbRisiko873200.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbRisiko873200.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbRisiko873200.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbRisiko873200.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbRisiko873200.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbRisiko873200.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbRisiko873200.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbRisiko873200.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbRisiko873200.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbRisiko873200.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbRisiko873200.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbRisiko873200.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbRisiko873200.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbRisiko873200.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbRisiko873200.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbRisiko873200.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbRisiko873200.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbRisiko873200.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbRisiko873200.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbRisiko873200.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbRisiko873200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbRisiko873200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbRisiko873200.Properties.AutoHeight = False
        Me.cmbRisiko873200.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbRisiko873200.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRisiko873200.Properties.Items.AddRange(New Object() {"5.000l Gesamtfassungsvermögen", "10.000l Gesamtfassungsvermögen", "15.000l Gesamtfassungsvermögen", "20.000l Gesamtfassungsvermögen", "25.000l Gesamtfassungsvermögen", "30.000l Gesamtfassungsvermögen", "35.000l Gesamtfassungsvermögen", "40.000l Gesamtfassungsvermögen", "45.000l Gesamtfassungsvermögen", "50.000l Gesamtfassungsvermögen"})
        Me.cmbRisiko873200.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbRisiko873200.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbRisiko873200.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbRisiko873200.ShowErrorMsg = True
        Me.cmbRisiko873200.Size = New System.Drawing.Size(390, 25)
        Me.cmbRisiko873200.TabIndex = 1
        '
        'curUHVWasserBeitrag01
        '
        Me.curUHVWasserBeitrag01.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curUHVWasserBeitrag01.EditValue = ""
        Me.curUHVWasserBeitrag01.Fehlermeldung = Nothing
        Me.curUHVWasserBeitrag01.HideValueByDisabling = False
        Me.curUHVWasserBeitrag01.IsError = False
        Me.curUHVWasserBeitrag01.IsPflichtfeld = False
        Me.curUHVWasserBeitrag01.IsReadOnly = True
        Me.curUHVWasserBeitrag01.KillValueByDisabling = True
        Me.curUHVWasserBeitrag01.Location = New System.Drawing.Point(818, 31)
        Me.curUHVWasserBeitrag01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 3)
        Me.curUHVWasserBeitrag01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curUHVWasserBeitrag01.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curUHVWasserBeitrag01.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curUHVWasserBeitrag01.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curUHVWasserBeitrag01.Name = "curUHVWasserBeitrag01"
        Me.curUHVWasserBeitrag01.NullByDisabled = True
        Me.curUHVWasserBeitrag01.NumericFormat = "n2"
        Me.curUHVWasserBeitrag01.Precision = 2
        Me.curUHVWasserBeitrag01.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curUHVWasserBeitrag01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curUHVWasserBeitrag01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curUHVWasserBeitrag01.Properties.Appearance.Options.UseFont = True
        Me.curUHVWasserBeitrag01.Properties.Appearance.Options.UseForeColor = True
        Me.curUHVWasserBeitrag01.Properties.Appearance.Options.UseTextOptions = True
        Me.curUHVWasserBeitrag01.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curUHVWasserBeitrag01.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curUHVWasserBeitrag01.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curUHVWasserBeitrag01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curUHVWasserBeitrag01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curUHVWasserBeitrag01.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curUHVWasserBeitrag01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curUHVWasserBeitrag01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curUHVWasserBeitrag01.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curUHVWasserBeitrag01.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curUHVWasserBeitrag01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curUHVWasserBeitrag01.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curUHVWasserBeitrag01.Properties.AppearanceFocused.Options.UseFont = True
        Me.curUHVWasserBeitrag01.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curUHVWasserBeitrag01.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curUHVWasserBeitrag01.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curUHVWasserBeitrag01.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curUHVWasserBeitrag01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curUHVWasserBeitrag01.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curUHVWasserBeitrag01.Properties.AppearanceReadOnly.Options.UseBackColor = True
    End Sub

End Class

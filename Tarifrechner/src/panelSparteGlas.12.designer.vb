Partial Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        Me.curMindestbeitragII.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curMindestbeitragII.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curMindestbeitragII.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curMindestbeitragII.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curMindestbeitragII.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curMindestbeitragII.Properties.AppearanceFocused.Options.UseFont = True
        Me.curMindestbeitragII.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curMindestbeitragII.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curMindestbeitragII.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curMindestbeitragII.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curMindestbeitragII.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curMindestbeitragII.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curMindestbeitragII.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curMindestbeitragII.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curMindestbeitragII.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curMindestbeitragII.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curMindestbeitragII.Properties.AutoHeight = False
        Me.curMindestbeitragII.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curMindestbeitragII.Properties.DisplayFormat.FormatString = "c2"
        Me.curMindestbeitragII.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curMindestbeitragII.Properties.EditFormat.FormatString = "c2"
        Me.curMindestbeitragII.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curMindestbeitragII.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curMindestbeitragII.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curMindestbeitragII.Properties.ReadOnly = True
        Me.curMindestbeitragII.Round1000 = False
        Me.curMindestbeitragII.ShowErrorMsg = True
        Me.curMindestbeitragII.ShowZeroValue = False
        Me.curMindestbeitragII.Size = New System.Drawing.Size(80, 25)
        Me.curMindestbeitragII.TabIndex = 17
        Me.curMindestbeitragII.TabStop = False
        '
        'lblMindestbeitragII
        '
        Me.lblMindestbeitragII.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblMindestbeitragII.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblMindestbeitragII.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblMindestbeitragII.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblMindestbeitragII.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMindestbeitragII.Location = New System.Drawing.Point(690, 96)
        Me.lblMindestbeitragII.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblMindestbeitragII.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMindestbeitragII.Margin = New System.Windows.Forms.Padding(4)
        Me.lblMindestbeitragII.Name = "lblMindestbeitragII"
        Me.lblMindestbeitragII.Size = New System.Drawing.Size(94, 14)
        Me.lblMindestbeitragII.TabIndex = 16
        Me.lblMindestbeitragII.Text = "Mindestbeitrag"
        '
        'grpGlasII
        '
        Me.grpGlasII.AktivesPanel = False
        Me.grpGlasII.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpGlasII.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpGlasII.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlasII.Appearance.Options.UseBackColor = True
        Me.grpGlasII.Appearance.Options.UseBorderColor = True
        Me.grpGlasII.Appearance.Options.UseFont = True
        Me.grpGlasII.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpGlasII.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpGlasII.AppearanceCaption.Options.UseFont = True
        Me.grpGlasII.AppearanceCaption.Options.UseForeColor = True
        Me.grpGlasII.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGlasII.Controls.Add(Me.GenLabel1)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR28)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR27)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR26)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR25)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR24)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR23)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR22)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR21)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR20)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR19)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR18)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR17)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR16)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR15)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR14)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR13)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR12)
        Me.grpGlasII.Controls.Add(Me.GenLabelEUR11)
        Me.grpGlasII.Controls.Add(Me.chkEinschluss9)
        Me.grpGlasII.Controls.Add(Me.curErhoehung9)
        Me.grpGlasII.Controls.Add(Me.curEinschluss9)
        Me.grpGlasII.Controls.Add(Me.bsEinschluss9)
        Me.grpGlasII.Controls.Add(Me.unitEinschluss9)
        Me.grpGlasII.Controls.Add(Me.lblGlasEinschlussGrenze)
        Me.grpGlasII.Controls.Add(Me.lblGlasEinschlussBeitrag)
        Me.grpGlasII.Controls.Add(Me.lblGlasEinschlussBS)
        Me.grpGlasII.Controls.Add(Me.curErhoehung1)
        Me.grpGlasII.Controls.Add(Me.curEinschluss1)
        Me.grpGlasII.Controls.Add(Me.bsEinschluss1)
        Me.grpGlasII.Controls.Add(Me.curErhoehung2)
        Me.grpGlasII.Controls.Add(Me.unitEinschluss1)
        Me.grpGlasII.Controls.Add(Me.curEinschluss2)
        Me.grpGlasII.Controls.Add(Me.bsEinschluss2)
        Me.grpGlasII.Controls.Add(Me.curErhoehung3)
        Me.grpGlasII.Controls.Add(Me.unitEinschluss2)
        Me.grpGlasII.Controls.Add(Me.curEinschluss3)
        Me.grpGlasII.Controls.Add(Me.bsEinschluss3)
        Me.grpGlasII.Controls.Add(Me.curErhoehung4)
        Me.grpGlasII.Controls.Add(Me.unitEinschluss3)
        Me.grpGlasII.Controls.Add(Me.lblEinschluss1_8)
        Me.grpGlasII.Controls.Add(Me.curEinschluss4)
        Me.grpGlasII.Controls.Add(Me.chkEinschluss8)
        Me.grpGlasII.Controls.Add(Me.bsEinschluss4)
        Me.grpGlasII.Controls.Add(Me.chkEinschluss7)
        Me.grpGlasII.Controls.Add(Me.chkEinschluss6)
        Me.grpGlasII.Controls.Add(Me.unitEinschluss4)
        Me.grpGlasII.Controls.Add(Me.curErhoehung5)
        Me.grpGlasII.Controls.Add(Me.chkEinschluss5)
        Me.grpGlasII.Controls.Add(Me.curEinschluss5)
        Me.grpGlasII.Controls.Add(Me.chkEinschluss4)
        Me.grpGlasII.Controls.Add(Me.bsEinschluss5)
        Me.grpGlasII.Controls.Add(Me.chkEinschluss3)
        Me.grpGlasII.Controls.Add(Me.chkEinschluss2)
        Me.grpGlasII.Controls.Add(Me.unitEinschluss5)
        Me.grpGlasII.Controls.Add(Me.curErhoehung6)
        Me.grpGlasII.Controls.Add(Me.curEinschluss6)
        Me.grpGlasII.Controls.Add(Me.chkEinschluss1)
        Me.grpGlasII.Controls.Add(Me.bsEinschluss6)
        Me.grpGlasII.Controls.Add(Me.unitEinschluss8)
        Me.grpGlasII.Controls.Add(Me.bsEinschluss8)
        Me.grpGlasII.Controls.Add(Me.curEinschluss8)
        Me.grpGlasII.Controls.Add(Me.unitEinschluss6)
        Me.grpGlasII.Controls.Add(Me.curErhoehung7)
        Me.grpGlasII.Controls.Add(Me.curErhoehung8)
        Me.grpGlasII.Controls.Add(Me.curEinschluss7)
        Me.grpGlasII.Controls.Add(Me.bsEinschluss7)
        Me.grpGlasII.Controls.Add(Me.unitEinschluss7)
        Me.grpGlasII.FireScrollEventOnMouseWheel = True
        Me.grpGlasII.Label = "Zusätzliche Einschlüsse zur Glasversicherung"
        Me.grpGlasII.Location = New System.Drawing.Point(0, 282)
        Me.grpGlasII.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGlasII.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGlasII.Margin = New System.Windows.Forms.Padding(4)
        Me.grpGlasII.Name = "grpGlasII"
        Me.grpGlasII.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGlasII.Size = New System.Drawing.Size(944, 370)
        Me.grpGlasII.TabIndex = 1
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(27, 291)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(427, 28)
        Me.GenLabel1.TabIndex = 67
        Me.GenLabel1.Text = "8. Entschädigung für Raster (geätzte oder gravierte Glasplatten zur " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Herstellung von Bildkopien)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GenLabelEUR28
        '
        Me.GenLabelEUR28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR28.Location = New System.Drawing.Point(909, 335)
        Me.GenLabelEUR28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR28.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR28.Name = "GenLabelEUR28"
        Me.GenLabelEUR28.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR28.TabIndex = 66
        Me.GenLabelEUR28.Text = "€"
        '
        'GenLabelEUR27
        '
        Me.GenLabelEUR27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR27.Location = New System.Drawing.Point(909, 290)
        Me.GenLabelEUR27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR27.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR27.Name = "GenLabelEUR27"
        Me.GenLabelEUR27.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR27.TabIndex = 65
        Me.GenLabelEUR27.Text = "€"
        '
        'GenLabelEUR26
        '
        Me.GenLabelEUR26.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR26.Location = New System.Drawing.Point(909, 258)
        Me.GenLabelEUR26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR26.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR26.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR26.Name = "GenLabelEUR26"
        Me.GenLabelEUR26.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR26.TabIndex = 64
        Me.GenLabelEUR26.Text = "€"
        '
        'GenLabelEUR25
        '
        Me.GenLabelEUR25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR25.Location = New System.Drawing.Point(909, 226)
        Me.GenLabelEUR25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR25.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR25.Name = "GenLabelEUR25"
        Me.GenLabelEUR25.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR25.TabIndex = 63
        Me.GenLabelEUR25.Text = "€"
        '
        'GenLabelEUR24
        '
        Me.GenLabelEUR24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR24.Location = New System.Drawing.Point(909, 194)
        Me.GenLabelEUR24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR24.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR24.Name = "GenLabelEUR24"
        Me.GenLabelEUR24.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR24.TabIndex = 62
        Me.GenLabelEUR24.Text = "€"
        '
        'GenLabelEUR23
        '
        Me.GenLabelEUR23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR23.Location = New System.Drawing.Point(909, 162)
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
        Me.GenLabelEUR22.Location = New System.Drawing.Point(909, 130)
        Me.GenLabelEUR22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR22.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR22.Name = "GenLabelEUR22"
        Me.GenLabelEUR22.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR22.TabIndex = 60
        Me.GenLabelEUR22.Text = "€"
        '
        'GenLabelEUR21
        '
        Me.GenLabelEUR21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR21.Location = New System.Drawing.Point(909, 98)
        Me.GenLabelEUR21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR21.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR21.Name = "GenLabelEUR21"
        Me.GenLabelEUR21.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR21.TabIndex = 59
        Me.GenLabelEUR21.Text = "€"
        '
        'GenLabelEUR20
        '
        Me.GenLabelEUR20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR20.Location = New System.Drawing.Point(909, 66)
        Me.GenLabelEUR20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR20.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR20.Name = "GenLabelEUR20"
        Me.GenLabelEUR20.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR20.TabIndex = 58
        Me.GenLabelEUR20.Text = "€"
        '
        'GenLabelEUR19
        '
        Me.GenLabelEUR19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR19.Location = New System.Drawing.Point(649, 335)
        Me.GenLabelEUR19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR19.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR19.Name = "GenLabelEUR19"
        Me.GenLabelEUR19.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR19.TabIndex = 57
        Me.GenLabelEUR19.Text = "€"
        '
        'GenLabelEUR18
        '
        Me.GenLabelEUR18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR18.Location = New System.Drawing.Point(649, 290)
        Me.GenLabelEUR18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR18.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR18.Name = "GenLabelEUR18"
        Me.GenLabelEUR18.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR18.TabIndex = 56
        Me.GenLabelEUR18.Text = "€"
        '
        'GenLabelEUR17
        '
        Me.GenLabelEUR17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR17.Location = New System.Drawing.Point(649, 258)
        Me.GenLabelEUR17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR17.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR17.Name = "GenLabelEUR17"
        Me.GenLabelEUR17.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR17.TabIndex = 55
        Me.GenLabelEUR17.Text = "€"
        '
        'GenLabelEUR16
        '
        Me.GenLabelEUR16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR16.Location = New System.Drawing.Point(649, 226)
        Me.GenLabelEUR16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR16.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR16.Name = "GenLabelEUR16"
        Me.GenLabelEUR16.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR16.TabIndex = 54
        Me.GenLabelEUR16.Text = "€"
        '
        'GenLabelEUR15
        '
        Me.GenLabelEUR15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR15.Location = New System.Drawing.Point(649, 194)
        Me.GenLabelEUR15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR15.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR15.Name = "GenLabelEUR15"
        Me.GenLabelEUR15.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR15.TabIndex = 53
        Me.GenLabelEUR15.Text = "€"
        '
        'GenLabelEUR14
        '
        Me.GenLabelEUR14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR14.Location = New System.Drawing.Point(649, 162)
        Me.GenLabelEUR14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR14.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR14.Name = "GenLabelEUR14"
        Me.GenLabelEUR14.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR14.TabIndex = 52
        Me.GenLabelEUR14.Text = "€"
        '
        'GenLabelEUR13
        '
        Me.GenLabelEUR13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR13.Location = New System.Drawing.Point(649, 130)
        Me.GenLabelEUR13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR13.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR13.Name = "GenLabelEUR13"
        Me.GenLabelEUR13.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR13.TabIndex = 51
        Me.GenLabelEUR13.Text = "€"
        '
        'GenLabelEUR12
        '
        Me.GenLabelEUR12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR12.Location = New System.Drawing.Point(649, 98)
        Me.GenLabelEUR12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR12.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR12.Name = "GenLabelEUR12"
        Me.GenLabelEUR12.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR12.TabIndex = 50
        Me.GenLabelEUR12.Text = "€"
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR11.Location = New System.Drawing.Point(649, 66)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR11.TabIndex = 49
        Me.GenLabelEUR11.Text = "€"
        '
        'chkEinschluss9
        '
        Me.chkEinschluss9.Fehlermeldung = Nothing
        Me.chkEinschluss9.IsError = False
        Me.chkEinschluss9.IsPflichtfeld = False
        Me.chkEinschluss9.KillCheckByDisabling = False
        Me.chkEinschluss9.Location = New System.Drawing.Point(7, 333)
        Me.chkEinschluss9.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEinschluss9.Name = "chkEinschluss9"
        Me.chkEinschluss9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkEinschluss9.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss9.Properties.Appearance.Options.UseBackColor = True
        Me.chkEinschluss9.Properties.Appearance.Options.UseFont = True
        Me.chkEinschluss9.Properties.Appearance.Options.UseForeColor = True
        Me.chkEinschluss9.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss9.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss9.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss9.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss9.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss9.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss9.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss9.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss9.Properties.AutoWidth = True
        Me.chkEinschluss9.Properties.Caption = "9. Entschädigung für Werbeanlagen (Entschädigungsgrenze 1.500 EUR)"
        Me.chkEinschluss9.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkEinschluss9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss9.Size = New System.Drawing.Size(477, 19)
        Me.chkEinschluss9.TabIndex = 44
        Me.chkEinschluss9.Tag = "Save"
        '
        'curErhoehung9
        '
        Me.curErhoehung9.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehung9.EditValue = ""
        Me.curErhoehung9.Enabled = False
        Me.curErhoehung9.Fehlermeldung = Nothing
        Me.curErhoehung9.HideValueByDisabling = True
        Me.curErhoehung9.IsError = False
        Me.curErhoehung9.IsPflichtfeld = False
        Me.curErhoehung9.IsReadOnly = False
        Me.curErhoehung9.KillValueByDisabling = False
        Me.curErhoehung9.Location = New System.Drawing.Point(565, 330)
        Me.curErhoehung9.Margin = New System.Windows.Forms.Padding(4)
        Me.curErhoehung9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curErhoehung9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehung9.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curErhoehung9.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curErhoehung9.Name = "curErhoehung9"
        Me.curErhoehung9.NullByDisabled = True
        Me.curErhoehung9.NumericFormat = "n0"
        Me.curErhoehung9.Precision = 0
        Me.curErhoehung9.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curErhoehung9.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung9.Properties.Appearance.Options.UseFont = True
        Me.curErhoehung9.Properties.Appearance.Options.UseForeColor = True
        Me.curErhoehung9.Properties.Appearance.Options.UseTextOptions = True
        Me.curErhoehung9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.curErhoehung9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curErhoehung9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curErhoehung9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curErhoehung9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curErhoehung9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curErhoehung9.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehung9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung9.Properties.AppearanceFocused.Options.UseFont = True
        Me.curErhoehung9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curErhoehung9.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curErhoehung9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung9.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung9.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curErhoehung9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curErhoehung9.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curErhoehung9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curErhoehung9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curErhoehung9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehung9.Properties.AutoHeight = False
        Me.curErhoehung9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curErhoehung9.Properties.DisplayFormat.FormatString = "c2"
        Me.curErhoehung9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehung9.Properties.EditFormat.FormatString = "c2"
        Me.curErhoehung9.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehung9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curErhoehung9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curErhoehung9.Round1000 = False
        Me.curErhoehung9.ShowErrorMsg = True
        Me.curErhoehung9.ShowZeroValue = False
        Me.curErhoehung9.Size = New System.Drawing.Size(80, 25)
        Me.curErhoehung9.TabIndex = 45
        Me.curErhoehung9.Tag = "Save"
        '
        'curEinschluss9
        '
        Me.curEinschluss9.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschluss9.EditValue = ""
        Me.curEinschluss9.Fehlermeldung = Nothing
        Me.curEinschluss9.HideValueByDisabling = False
        Me.curEinschluss9.IsError = False

    End Sub

End Class

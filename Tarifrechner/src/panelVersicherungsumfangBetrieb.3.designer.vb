Partial Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelVersicherungsumfangBetrieb))
        Me.objDetailFilialen1.AllowDelete = True
        Me.objDetailFilialen1.AllowEdit = False
        Me.objDetailFilialen1.BackColor = System.Drawing.Color.Transparent
        Me.objDetailFilialen1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objDetailFilialen1.LfdNummer = 0
        Me.objDetailFilialen1.Location = New System.Drawing.Point(17, 30)
        Me.objDetailFilialen1.Name = "objDetailFilialen1"
        Me.objDetailFilialen1.ShowCaptionLine = True
        Me.objDetailFilialen1.ShowDataRow = True
        Me.objDetailFilialen1.Size = New System.Drawing.Size(855, 45)
        Me.objDetailFilialen1.TabIndex = 0
        Me.grpAllgemeineFragenED.AktivesPanel = False
        Me.grpAllgemeineFragenED.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpAllgemeineFragenED.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpAllgemeineFragenED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpAllgemeineFragenED.Appearance.Options.UseBackColor = True
        Me.grpAllgemeineFragenED.Appearance.Options.UseBorderColor = True
        Me.grpAllgemeineFragenED.Appearance.Options.UseFont = True
        Me.grpAllgemeineFragenED.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpAllgemeineFragenED.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpAllgemeineFragenED.AppearanceCaption.Options.UseFont = True
        Me.grpAllgemeineFragenED.AppearanceCaption.Options.UseForeColor = True
        Me.grpAllgemeineFragenED.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpAllgemeineFragenED.Controls.Add(Me.PictureBox8)
        Me.grpAllgemeineFragenED.Controls.Add(Me.optBauweise)
        Me.grpAllgemeineFragenED.Controls.Add(Me.lblBauweise)
        Me.grpAllgemeineFragenED.Controls.Add(Me.lblHinweisED)
        Me.grpAllgemeineFragenED.Controls.Add(Me.lblMindestsicherungen)
        Me.grpAllgemeineFragenED.Controls.Add(Me.optMindestsicherungen)
        Me.grpAllgemeineFragenED.Enabled = False
        Me.grpAllgemeineFragenED.Label = "Allgemeine Fragen zu Einbruchdiebstahl"
        Me.grpAllgemeineFragenED.Location = New System.Drawing.Point(0, 1567)
        Me.grpAllgemeineFragenED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpAllgemeineFragenED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpAllgemeineFragenED.Margin = New System.Windows.Forms.Padding(5)
        Me.grpAllgemeineFragenED.Name = "grpAllgemeineFragenED"
        Me.grpAllgemeineFragenED.Padding = New System.Windows.Forms.Padding(5)
        Me.grpAllgemeineFragenED.Size = New System.Drawing.Size(944, 125)
        Me.grpAllgemeineFragenED.TabIndex = 7
        Me.grpAllgemeineFragenED.UseDisabledStatePainter = False
        Me.grpAllgemeineFragenED.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(141, 74)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox8.TabIndex = 32
        Me.PictureBox8.TabStop = False
        '
        'optBauweise
        '
        Me.optBauweise.Location = New System.Drawing.Point(417, 30)
        Me.optBauweise.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optBauweise.Name = "optBauweise"
        Me.optBauweise.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optBauweise.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBauweise.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optBauweise.Properties.Appearance.Options.UseBackColor = True
        Me.optBauweise.Properties.Appearance.Options.UseFont = True
        Me.optBauweise.Properties.Appearance.Options.UseForeColor = True
        Me.optBauweise.Properties.Appearance.Options.UseTextOptions = True
        Me.optBauweise.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauweise.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBauweise.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optBauweise.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optBauweise.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optBauweise.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optBauweise.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauweise.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBauweise.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optBauweise.Properties.AppearanceFocused.Options.UseFont = True
        Me.optBauweise.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optBauweise.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optBauweise.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauweise.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBauweise.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optBauweise.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optBauweise.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optBauweise.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optBauweise.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauweise.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optBauweise.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Feste Bauweise"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Leichtbauweise")})
        Me.optBauweise.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optBauweise.Size = New System.Drawing.Size(260, 25)
        Me.optBauweise.TabIndex = 1
        '
        'lblBauweise
        '
        Me.lblBauweise.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBauweise.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBauweise.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBauweise.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBauweise.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBauweise.Location = New System.Drawing.Point(12, 34)
        Me.lblBauweise.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBauweise.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBauweise.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBauweise.Name = "lblBauweise"
        Me.lblBauweise.Size = New System.Drawing.Size(345, 28)
        Me.lblBauweise.TabIndex = 0
        Me.lblBauweise.Text = "Bauweise der Wände, Fußböden, Decken bzw. Dächer, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "welche die Versicheru" & _
            "ngsräume begrenzen"
        '
        'lblHinweisED
        '
        Me.lblHinweisED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblHinweisED.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblHinweisED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHinweisED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblHinweisED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHinweisED.Location = New System.Drawing.Point(422, 103)
        Me.lblHinweisED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHinweisED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHinweisED.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblHinweisED.Name = "lblHinweisED"
        Me.lblHinweisED.Size = New System.Drawing.Size(395, 17)
        Me.lblHinweisED.TabIndex = 16
        Me.lblHinweisED.Text = "Bitte füllen Sie den Fragebogen zu Einbruchdiebstahl aus!"
        Me.lblHinweisED.Visible = False
        '
        'lblMindestsicherungen
        '
        Me.lblMindestsicherungen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblMindestsicherungen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblMindestsicherungen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblMindestsicherungen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblMindestsicherungen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMindestsicherungen.Location = New System.Drawing.Point(12, 74)
        Me.lblMindestsicherungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblMindestsicherungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMindestsicherungen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblMindestsicherungen.Name = "lblMindestsicherungen"
        Me.lblMindestsicherungen.Size = New System.Drawing.Size(126, 14)
        Me.lblMindestsicherungen.TabIndex = 2
        Me.lblMindestsicherungen.Text = "Mindestsicherungen"
        '
        'optMindestsicherungen
        '
        Me.optMindestsicherungen.Enabled = False
        Me.optMindestsicherungen.Location = New System.Drawing.Point(418, 70)
        Me.optMindestsicherungen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optMindestsicherungen.Name = "optMindestsicherungen"
        Me.optMindestsicherungen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optMindestsicherungen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optMindestsicherungen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optMindestsicherungen.Properties.Appearance.Options.UseBackColor = True
        Me.optMindestsicherungen.Properties.Appearance.Options.UseFont = True
        Me.optMindestsicherungen.Properties.Appearance.Options.UseForeColor = True
        Me.optMindestsicherungen.Properties.Appearance.Options.UseTextOptions = True
        Me.optMindestsicherungen.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optMindestsicherungen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optMindestsicherungen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optMindestsicherungen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optMindestsicherungen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optMindestsicherungen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optMindestsicherungen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optMindestsicherungen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optMindestsicherungen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optMindestsicherungen.Properties.AppearanceFocused.Options.UseFont = True
        Me.optMindestsicherungen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optMindestsicherungen.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optMindestsicherungen.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optMindestsicherungen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optMindestsicherungen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optMindestsicherungen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optMindestsicherungen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optMindestsicherungen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optMindestsicherungen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optMindestsicherungen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optMindestsicherungen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Vorhanden"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Vereinbart")})
        Me.optMindestsicherungen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optMindestsicherungen.Size = New System.Drawing.Size(260, 25)
        Me.optMindestsicherungen.TabIndex = 3
        '
        'grpAllgemeineFragenElementar
        '
        Me.grpAllgemeineFragenElementar.AktivesPanel = False
        Me.grpAllgemeineFragenElementar.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpAllgemeineFragenElementar.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpAllgemeineFragenElementar.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpAllgemeineFragenElementar.Appearance.Options.UseBackColor = True
        Me.grpAllgemeineFragenElementar.Appearance.Options.UseBorderColor = True
        Me.grpAllgemeineFragenElementar.Appearance.Options.UseFont = True
        Me.grpAllgemeineFragenElementar.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpAllgemeineFragenElementar.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpAllgemeineFragenElementar.AppearanceCaption.Options.UseFont = True
        Me.grpAllgemeineFragenElementar.AppearanceCaption.Options.UseForeColor = True
        Me.grpAllgemeineFragenElementar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpAllgemeineFragenElementar.Controls.Add(Me.optFB_Elementar1)
        Me.grpAllgemeineFragenElementar.Controls.Add(Me.lblHinweisElementar)
        Me.grpAllgemeineFragenElementar.Controls.Add(Me.optFB_Elementar2)
        Me.grpAllgemeineFragenElementar.Controls.Add(Me.lblFB_Elementar2)
        Me.grpAllgemeineFragenElementar.Controls.Add(Me.lblFB_Elementar1)
        Me.grpAllgemeineFragenElementar.Enabled = False
        Me.grpAllgemeineFragenElementar.Label = "Allgemeine Fragen zu Elementar"
        Me.grpAllgemeineFragenElementar.Location = New System.Drawing.Point(0, 2036)
        Me.grpAllgemeineFragenElementar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpAllgemeineFragenElementar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpAllgemeineFragenElementar.Margin = New System.Windows.Forms.Padding(5)
        Me.grpAllgemeineFragenElementar.Name = "grpAllgemeineFragenElementar"
        Me.grpAllgemeineFragenElementar.Padding = New System.Windows.Forms.Padding(5)
        Me.grpAllgemeineFragenElementar.Size = New System.Drawing.Size(944, 150)
        Me.grpAllgemeineFragenElementar.TabIndex = 9
        Me.grpAllgemeineFragenElementar.UseDisabledStatePainter = False
        Me.grpAllgemeineFragenElementar.Visible = False
        '
        'optFB_Elementar1
        '
        Me.optFB_Elementar1.Location = New System.Drawing.Point(417, 30)
        Me.optFB_Elementar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optFB_Elementar1.Name = "optFB_Elementar1"
        Me.optFB_Elementar1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Elementar1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Elementar1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Elementar1.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Elementar1.Properties.Appearance.Options.UseFont = True
        Me.optFB_Elementar1.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Elementar1.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Elementar1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Elementar1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Elementar1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Elementar1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Elementar1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Elementar1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Elementar1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Elementar1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Elementar1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Elementar1.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Elementar1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Elementar1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Elementar1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Elementar1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Elementar1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Elementar1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Elementar1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Elementar1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Elementar1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Elementar1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Elementar1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Elementar1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Elementar1.Size = New System.Drawing.Size(117, 25)
        Me.optFB_Elementar1.TabIndex = 12
        '
        'lblHinweisElementar
        '
        Me.lblHinweisElementar.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblHinweisElementar.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblHinweisElementar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHinweisElementar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblHinweisElementar.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHinweisElementar.Location = New System.Drawing.Point(418, 124)
        Me.lblHinweisElementar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHinweisElementar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHinweisElementar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblHinweisElementar.Name = "lblHinweisElementar"
        Me.lblHinweisElementar.Size = New System.Drawing.Size(412, 17)
        Me.lblHinweisElementar.TabIndex = 15
        Me.lblHinweisElementar.Text = "Bitte füllen Sie zusätzlich den Fragebogen zu Elementar aus!"
        Me.lblHinweisElementar.Visible = False
        '
        'optFB_Elementar2
        '
        Me.optFB_Elementar2.Location = New System.Drawing.Point(417, 74)
        Me.optFB_Elementar2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optFB_Elementar2.Name = "optFB_Elementar2"
        Me.optFB_Elementar2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Elementar2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Elementar2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Elementar2.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Elementar2.Properties.Appearance.Options.UseFont = True
        Me.optFB_Elementar2.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Elementar2.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Elementar2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Elementar2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Elementar2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Elementar2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Elementar2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Elementar2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Elementar2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Elementar2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Elementar2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Elementar2.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Elementar2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Elementar2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Elementar2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Elementar2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Elementar2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Elementar2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Elementar2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Elementar2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Elementar2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Elementar2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Elementar2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Elementar2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Elementar2.Size = New System.Drawing.Size(117, 25)
        Me.optFB_Elementar2.TabIndex = 14
        '
        'lblFB_Elementar2
        '
        Me.lblFB_Elementar2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Elementar2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Elementar2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Elementar2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Elementar2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Elementar2.Location = New System.Drawing.Point(12, 78)
        Me.lblFB_Elementar2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Elementar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Elementar2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFB_Elementar2.Name = "lblFB_Elementar2"
        Me.lblFB_Elementar2.Size = New System.Drawing.Size(407, 48)
        Me.lblFB_Elementar2.TabIndex = 13
        Me.lblFB_Elementar2.Text = "War das Grundstück oder seine Umgebung bereits von " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Elementarschäden betroffen oder" & _
            " liegt es in einem durch " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Elementarschäden gefährdeten Gebiet? "
        '
        'lblFB_Elementar1
        '
        Me.lblFB_Elementar1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Elementar1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Elementar1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Elementar1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Elementar1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Elementar1.Location = New System.Drawing.Point(12, 34)
        Me.lblFB_Elementar1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Elementar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Elementar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFB_Elementar1.Name = "lblFB_Elementar1"
        Me.lblFB_Elementar1.Size = New System.Drawing.Size(407, 32)
        Me.lblFB_Elementar1.TabIndex = 11
        Me.lblFB_Elementar1.Text = "Befindet sich der Versicherungsort in einem vom Wasser-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wirtschaftsamt ausgewiesenen Übe" & _
            "rschwemmungsgebiet?"
        '
        'grpVSUAngaben
        '
        Me.grpVSUAngaben.AktivesPanel = False
        Me.grpVSUAngaben.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpVSUAngaben.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpVSUAngaben.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpVSUAngaben.Appearance.Options.UseBackColor = True
        Me.grpVSUAngaben.Appearance.Options.UseBorderColor = True
        Me.grpVSUAngaben.Appearance.Options.UseFont = True
        Me.grpVSUAngaben.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpVSUAngaben.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpVSUAngaben.AppearanceCaption.Options.UseFont = True
        Me.grpVSUAngaben.AppearanceCaption.Options.UseForeColor = True
        Me.grpVSUAngaben.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpVSUAngaben.Controls.Add(Me.GenLabelEUR1)
        Me.grpVSUAngaben.Controls.Add(Me.GenLabelEUR11)
        Me.grpVSUAngaben.Controls.Add(Me.PictureBox4)
        Me.grpVSUAngaben.Controls.Add(Me.GenLabel1)
        Me.grpVSUAngaben.Controls.Add(Me.lblSonstVSU1)
        Me.grpVSUAngaben.Controls.Add(Me.optSonstVSU2)
        Me.grpVSUAngaben.Controls.Add(Me.lblSonstVSU)
        Me.grpVSUAngaben.Controls.Add(Me.optSonstVSU1)
        Me.grpVSUAngaben.Controls.Add(Me.txtSonstVSU1)
        Me.grpVSUAngaben.Controls.Add(Me.txtSonstVSU2)
        Me.grpVSUAngaben.Controls.Add(Me.lblSonstVSU2)
        Me.grpVSUAngaben.Controls.Add(Me.curSonstVSU2)
        Me.grpVSUAngaben.Controls.Add(Me.curSonstVSU1)
        Me.grpVSUAngaben.Controls.Add(Me.lblHinweisVorraete)
        Me.grpVSUAngaben.Controls.Add(Me.lblVorräte)
        Me.grpVSUAngaben.Controls.Add(Me.chkGG_OPT2)
        Me.grpVSUAngaben.Controls.Add(Me.lblVSUOptionen)
        Me.grpVSUAngaben.Controls.Add(Me.chkGG_OPT1)
        Me.grpVSUAngaben.Controls.Add(Me.txtVorräte)
        Me.grpVSUAngaben.Enabled = False
        Me.grpVSUAngaben.Label = "Weitere Angaben zum Versicherungsumfang"
        Me.grpVSUAngaben.Location = New System.Drawing.Point(0, 298)
        Me.grpVSUAngaben.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpVSUAngaben.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpVSUAngaben.Margin = New System.Windows.Forms.Padding(5)
        Me.grpVSUAngaben.Name = "grpVSUAngaben"
        Me.grpVSUAngaben.Padding = New System.Windows.Forms.Padding(5)
        Me.grpVSUAngaben.Size = New System.Drawing.Size(944, 286)
        Me.grpVSUAngaben.TabIndex = 1
        Me.grpVSUAngaben.UseDisabledStatePainter = False
        Me.grpVSUAngaben.Visible = False
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(553, 187)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR1.TabIndex = 51
        Me.GenLabelEUR1.Text = "€"
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR11.Location = New System.Drawing.Point(552, 111)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR11.TabIndex = 50
        Me.GenLabelEUR11.Text = "€"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(862, 229)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox4.TabIndex = 34
        Me.PictureBox4.TabStop = False
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(12, 151)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(335, 28)
        Me.GenLabel1.TabIndex = 33
        Me.GenLabel1.Text = "Sonstige Versicherungssumme (2), " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "außerhalb der summarischen Versicherung," & _
            " und zwar"
        '
        'lblSonstVSU1
        '
        Me.lblSonstVSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSonstVSU1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSonstVSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSonstVSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSonstVSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSonstVSU1.Location = New System.Drawing.Point(417, 111)
        Me.lblSonstVSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSonstVSU1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSonstVSU1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSonstVSU1.Name = "lblSonstVSU1"
        Me.lblSonstVSU1.Size = New System.Drawing.Size(24, 14)
        Me.lblSonstVSU1.TabIndex = 5
        Me.lblSonstVSU1.Text = "VSe"
        '
        'optSonstVSU2
        '
        Me.optSonstVSU2.Enabled = False
        Me.optSonstVSU2.Location = New System.Drawing.Point(583, 183)
        Me.optSonstVSU2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optSonstVSU2.Name = "optSonstVSU2"
        Me.optSonstVSU2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optSonstVSU2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optSonstVSU2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optSonstVSU2.Properties.Appearance.Options.UseBackColor = True
        Me.optSonstVSU2.Properties.Appearance.Options.UseFont = True
        Me.optSonstVSU2.Properties.Appearance.Options.UseForeColor = True
        Me.optSonstVSU2.Properties.Appearance.Options.UseTextOptions = True
        Me.optSonstVSU2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optSonstVSU2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optSonstVSU2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optSonstVSU2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optSonstVSU2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optSonstVSU2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optSonstVSU2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optSonstVSU2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optSonstVSU2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optSonstVSU2.Properties.AppearanceFocused.Options.UseFont = True
        Me.optSonstVSU2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optSonstVSU2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optSonstVSU2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optSonstVSU2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optSonstVSU2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optSonstVSU2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optSonstVSU2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optSonstVSU2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optSonstVSU2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optSonstVSU2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optSonstVSU2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("zum Zeitwert", "Zum Zeitwert"), New DevExpress.XtraEditors.Controls.RadioGroupItem("zum Neuwert", "Zum Neuwert")})
        Me.optSonstVSU2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optSonstVSU2.Size = New System.Drawing.Size(234, 25)
        Me.optSonstVSU2.TabIndex = 11
        '
        'lblSonstVSU
        '
        Me.lblSonstVSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSonstVSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSonstVSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSonstVSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSonstVSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    End Sub

End Class

Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragGruppenunfall))
        '
        'optModellBauhelfer
        '
        Me.optModellBauhelfer.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optModellBauhelfer.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optModellBauhelfer.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optModellBauhelfer.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optModellBauhelfer.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optModellBauhelfer.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optModellBauhelfer.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optModellBauhelfer.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optModellBauhelfer.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optModellBauhelfer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optModellBauhelfer.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem(), New DevExpress.XtraEditors.Controls.RadioGroupItem()})
        Me.optModellBauhelfer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optModellBauhelfer.Size = New System.Drawing.Size(20, 213)
        Me.optModellBauhelfer.TabIndex = 6
        '
        'lblGUBProgression
        '
        Me.lblGUBProgression.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblGUBProgression.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBProgression.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblGUBProgression.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblGUBProgression.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBProgression.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBProgression.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUBProgression.Location = New System.Drawing.Point(56, 25)
        Me.lblGUBProgression.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBProgression.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBProgression.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBProgression.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBProgression.Name = "lblGUBProgression"
        Me.lblGUBProgression.Size = New System.Drawing.Size(103, 33)
        Me.lblGUBProgression.TabIndex = 0
        Me.lblGUBProgression.Text = "Invalidität" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Grundsumme"
        '
        'infoBauhelfer1
        '
        Me.infoBauhelfer1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoBauhelfer1.Image = CType(resources.GetObject("infoBauhelfer1.Image"), System.Drawing.Image)
        Me.infoBauhelfer1.Location = New System.Drawing.Point(949, 25)
        Me.infoBauhelfer1.Margin = New System.Windows.Forms.Padding(0)
        Me.infoBauhelfer1.Name = "infoBauhelfer1"
        Me.infoBauhelfer1.Size = New System.Drawing.Size(14, 14)
        Me.infoBauhelfer1.TabIndex = 466
        Me.infoBauhelfer1.TabStop = False
        '
        'grpBauhelfer05
        '
        Me.grpBauhelfer05.AktivesPanel = False
        Me.grpBauhelfer05.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBauhelfer05.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpBauhelfer05.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBauhelfer05.Appearance.Options.UseBackColor = True
        Me.grpBauhelfer05.Appearance.Options.UseBorderColor = True
        Me.grpBauhelfer05.Appearance.Options.UseFont = True
        Me.grpBauhelfer05.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBauhelfer05.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpBauhelfer05.AppearanceCaption.Options.UseFont = True
        Me.grpBauhelfer05.AppearanceCaption.Options.UseForeColor = True
        Me.grpBauhelfer05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBauhelfer05.Controls.Add(Me.txtBauhelferAnzVP)
        Me.grpBauhelfer05.Controls.Add(Me.optBauhelferNamentlich)
        Me.grpBauhelfer05.Controls.Add(Me.lblGUB01_01)
        Me.grpBauhelfer05.Controls.Add(Me.GenLabel34)
        Me.grpBauhelfer05.Controls.Add(Me.infoBauhelfer2)
        Me.grpBauhelfer05.FireScrollEventOnMouseWheel = True
        Me.grpBauhelfer05.Label = "Daten der zu versichernden Personen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpBauhelfer05.Location = New System.Drawing.Point(0, 375)
        Me.grpBauhelfer05.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBauhelfer05.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBauhelfer05.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBauhelfer05.Name = "grpBauhelfer05"
        Me.grpBauhelfer05.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBauhelfer05.Size = New System.Drawing.Size(974, 116)
        Me.grpBauhelfer05.TabIndex = 4
        Me.grpBauhelfer05.UseDisabledStatePainter = False
        '
        'txtBauhelferAnzVP
        '
        Me.txtBauhelferAnzVP.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBauhelferAnzVP.EditValue = ""
        Me.txtBauhelferAnzVP.Fehlermeldung = Nothing
        Me.txtBauhelferAnzVP.HideValueByDisabling = True
        Me.txtBauhelferAnzVP.IsError = False
        Me.txtBauhelferAnzVP.IsPflichtfeld = False
        Me.txtBauhelferAnzVP.IsReadOnly = False
        Me.txtBauhelferAnzVP.KillValueByDisabling = False
        Me.txtBauhelferAnzVP.Location = New System.Drawing.Point(340, 32)
        Me.txtBauhelferAnzVP.Margin = New System.Windows.Forms.Padding(4, 4, 10, 3)
        Me.txtBauhelferAnzVP.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtBauhelferAnzVP.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBauhelferAnzVP.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.txtBauhelferAnzVP.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.txtBauhelferAnzVP.Name = "txtBauhelferAnzVP"
        Me.txtBauhelferAnzVP.NullByDisabled = True
        Me.txtBauhelferAnzVP.NumericFormat = "n0"
        Me.txtBauhelferAnzVP.Precision = 0
        Me.txtBauhelferAnzVP.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBauhelferAnzVP.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtBauhelferAnzVP.Properties.Appearance.Options.UseFont = True
        Me.txtBauhelferAnzVP.Properties.Appearance.Options.UseForeColor = True
        Me.txtBauhelferAnzVP.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtBauhelferAnzVP.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBauhelferAnzVP.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtBauhelferAnzVP.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtBauhelferAnzVP.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtBauhelferAnzVP.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtBauhelferAnzVP.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtBauhelferAnzVP.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBauhelferAnzVP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBauhelferAnzVP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtBauhelferAnzVP.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBauhelferAnzVP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtBauhelferAnzVP.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtBauhelferAnzVP.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBauhelferAnzVP.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtBauhelferAnzVP.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtBauhelferAnzVP.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtBauhelferAnzVP.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtBauhelferAnzVP.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBauhelferAnzVP.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBauhelferAnzVP.Properties.AutoHeight = False
        Me.txtBauhelferAnzVP.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtBauhelferAnzVP.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtBauhelferAnzVP.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtBauhelferAnzVP.Properties.MaxLength = 4
        Me.txtBauhelferAnzVP.Properties.ValidateOnEnterKey = True
        Me.txtBauhelferAnzVP.Round1000 = False
        Me.txtBauhelferAnzVP.ShowErrorMsg = True
        Me.txtBauhelferAnzVP.ShowZeroValue = False
        Me.txtBauhelferAnzVP.Size = New System.Drawing.Size(46, 25)
        Me.txtBauhelferAnzVP.TabIndex = 1
        '
        'optBauhelferNamentlich
        '
        Me.optBauhelferNamentlich.Location = New System.Drawing.Point(340, 58)
        Me.optBauhelferNamentlich.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optBauhelferNamentlich.Name = "optBauhelferNamentlich"
        Me.optBauhelferNamentlich.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optBauhelferNamentlich.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBauhelferNamentlich.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optBauhelferNamentlich.Properties.Appearance.Options.UseBackColor = True
        Me.optBauhelferNamentlich.Properties.Appearance.Options.UseFont = True
        Me.optBauhelferNamentlich.Properties.Appearance.Options.UseForeColor = True
        Me.optBauhelferNamentlich.Properties.Appearance.Options.UseTextOptions = True
        Me.optBauhelferNamentlich.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauhelferNamentlich.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBauhelferNamentlich.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optBauhelferNamentlich.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optBauhelferNamentlich.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optBauhelferNamentlich.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optBauhelferNamentlich.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauhelferNamentlich.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBauhelferNamentlich.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optBauhelferNamentlich.Properties.AppearanceFocused.Options.UseFont = True
        Me.optBauhelferNamentlich.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optBauhelferNamentlich.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optBauhelferNamentlich.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauhelferNamentlich.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBauhelferNamentlich.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optBauhelferNamentlich.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optBauhelferNamentlich.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optBauhelferNamentlich.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optBauhelferNamentlich.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauhelferNamentlich.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optBauhelferNamentlich.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optBauhelferNamentlich.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optBauhelferNamentlich.Size = New System.Drawing.Size(100, 25)
        Me.optBauhelferNamentlich.TabIndex = 3
        '
        'lblGUB01_01
        '
        Me.lblGUB01_01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB01_01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB01_01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB01_01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUB01_01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGUB01_01.Location = New System.Drawing.Point(12, 62)
        Me.lblGUB01_01.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUB01_01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB01_01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB01_01.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUB01_01.Name = "lblGUB01_01"
        Me.lblGUB01_01.Size = New System.Drawing.Size(320, 33)
        Me.lblGUB01_01.TabIndex = 2
        Me.lblGUB01_01.Text = "Möchten Sie die Gruppenmitglieder namentlich " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "erfassen?"
        '
        'GenLabel34
        '
        Me.GenLabel34.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel34.Location = New System.Drawing.Point(12, 37)
        Me.GenLabel34.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel34.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel34.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel34.Name = "GenLabel34"
        Me.GenLabel34.Size = New System.Drawing.Size(293, 14)
        Me.GenLabel34.TabIndex = 0
        Me.GenLabel34.Text = "Maximale Anzahl der am Bau tätigen Personen"
        '
        'infoBauhelfer2
        '
        Me.infoBauhelfer2.Image = CType(resources.GetObject("infoBauhelfer2.Image"), System.Drawing.Image)
        Me.infoBauhelfer2.Location = New System.Drawing.Point(310, 37)
        Me.infoBauhelfer2.Margin = New System.Windows.Forms.Padding(0)
        Me.infoBauhelfer2.Name = "infoBauhelfer2"
        Me.infoBauhelfer2.Size = New System.Drawing.Size(14, 14)
        Me.infoBauhelfer2.TabIndex = 466
        Me.infoBauhelfer2.TabStop = False
        '
        'grpBauhelfer04
        '
        Me.grpBauhelfer04.AktivesPanel = False
        Me.grpBauhelfer04.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBauhelfer04.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpBauhelfer04.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBauhelfer04.Appearance.Options.UseBackColor = True
        Me.grpBauhelfer04.Appearance.Options.UseBorderColor = True
        Me.grpBauhelfer04.Appearance.Options.UseFont = True
        Me.grpBauhelfer04.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBauhelfer04.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpBauhelfer04.AppearanceCaption.Options.UseFont = True
        Me.grpBauhelfer04.AppearanceCaption.Options.UseForeColor = True
        Me.grpBauhelfer04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBauhelfer04.Controls.Add(Me.cmbBauhelferDauer)
        Me.grpBauhelfer04.Controls.Add(Me.lblGUBInvaliditätGrundsumme)
        Me.grpBauhelfer04.Controls.Add(Me.PictureBox1)
        Me.grpBauhelfer04.FireScrollEventOnMouseWheel = True
        Me.grpBauhelfer04.Label = "Dauer des Bauvorhabens" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpBauhelfer04.Location = New System.Drawing.Point(0, 293)
        Me.grpBauhelfer04.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBauhelfer04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBauhelfer04.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBauhelfer04.Name = "grpBauhelfer04"
        Me.grpBauhelfer04.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBauhelfer04.Size = New System.Drawing.Size(974, 72)
        Me.grpBauhelfer04.TabIndex = 3
        Me.grpBauhelfer04.UseDisabledStatePainter = False
        '
        'cmbBauhelferDauer
        '
        Me.cmbBauhelferDauer.EditValue = "Bitte wählen Sie..."
        Me.cmbBauhelferDauer.Fehlermeldung = Nothing
        Me.cmbBauhelferDauer.IsError = False
        Me.cmbBauhelferDauer.IsPflichtfeld = False
        Me.cmbBauhelferDauer.IsReadOnly = False
        Me.cmbBauhelferDauer.Location = New System.Drawing.Point(340, 32)
        Me.cmbBauhelferDauer.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbBauhelferDauer.Name = "cmbBauhelferDauer"
        Me.cmbBauhelferDauer.OnlyListentries = True
        Me.cmbBauhelferDauer.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBauhelferDauer.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbBauhelferDauer.Properties.Appearance.Options.UseFont = True
        Me.cmbBauhelferDauer.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBauhelferDauer.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbBauhelferDauer.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBauhelferDauer.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBauhelferDauer.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbBauhelferDauer.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbBauhelferDauer.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBauhelferDauer.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbBauhelferDauer.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbBauhelferDauer.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBauhelferDauer.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbBauhelferDauer.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBauhelferDauer.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbBauhelferDauer.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbBauhelferDauer.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbBauhelferDauer.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbBauhelferDauer.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBauhelferDauer.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbBauhelferDauer.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbBauhelferDauer.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbBauhelferDauer.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbBauhelferDauer.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbBauhelferDauer.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbBauhelferDauer.Properties.AutoHeight = False
        Me.cmbBauhelferDauer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbBauhelferDauer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBauhelferDauer.Properties.Items.AddRange(New Object() {"3 Tage", "1 Woche", "2 Wochen", "1 Monat", "2 Monate", "3 Monate", "4 Monate", "5 Monate", "6 Monate", "7 Monate", "8 Monate", "9 Monate", "10 Monate", "11 Monate", "1 Jahr", "2 Jahre"})
        Me.cmbBauhelferDauer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbBauhelferDauer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbBauhelferDauer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBauhelferDauer.ShowErrorMsg = True
        Me.cmbBauhelferDauer.Size = New System.Drawing.Size(153, 25)
        Me.cmbBauhelferDauer.TabIndex = 1
        Me.cmbBauhelferDauer.Tag = "Save"
        '
        'lblGUBInvaliditätGrundsumme
        '
        Me.lblGUBInvaliditätGrundsumme.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBInvaliditätGrundsumme.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBInvaliditätGrundsumme.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBInvaliditätGrundsumme.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGUBInvaliditätGrundsumme.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBInvaliditätGrundsumme.Location = New System.Drawing.Point(12, 37)
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBInvaliditätGrundsumme.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUBInvaliditätGrundsumme.Name = "lblGUBInvaliditätGrundsumme"
        Me.lblGUBInvaliditätGrundsumme.Size = New System.Drawing.Size(88, 14)
        Me.lblGUBInvaliditätGrundsumme.TabIndex = 0
        Me.lblGUBInvaliditätGrundsumme.Text = "Bauzeit bis zu"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(949, 25)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 466
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'tabBauhelfer2
        '
        Me.tabBauhelfer2.Controls.Add(Me.GenGroupBox9)
        Me.tabBauhelfer2.Name = "tabBauhelfer2"
        Me.tabBauhelfer2.Size = New System.Drawing.Size(974, 504)
        Me.tabBauhelfer2.Text = "Beitragsermittlung"
        '
        'GenGroupBox9
        '
        Me.GenGroupBox9.AktivesPanel = True
        Me.GenGroupBox9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenGroupBox9.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GenGroupBox9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox9.Appearance.Options.UseBackColor = True
        Me.GenGroupBox9.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox9.Appearance.Options.UseFont = True
        Me.GenGroupBox9.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenGroupBox9.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenGroupBox9.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox9.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GenGroupBox9.Controls.Add(Me.GenLabel26)
        Me.GenGroupBox9.Controls.Add(Me.curBauhelferBruttoeinmalbeitrag)
        Me.GenGroupBox9.Controls.Add(Me.GenLabelEUR58)
        Me.GenGroupBox9.Controls.Add(Me.GenLabel35)
        Me.GenGroupBox9.Controls.Add(Me.curBauhelferNettoeinmalbeitrag)
        Me.GenGroupBox9.Controls.Add(Me.GenLabelEUR59)
        Me.GenGroupBox9.Controls.Add(Me.GenLabel37)
        Me.GenGroupBox9.Controls.Add(Me.perBauhelferSondernachlass)
        Me.GenGroupBox9.Controls.Add(Me.GenLabelEUR61)
        Me.GenGroupBox9.Controls.Add(Me.GenLabel38)
        Me.GenGroupBox9.Controls.Add(Me.perBauhelferRisikozuschlag)
        Me.GenGroupBox9.Controls.Add(Me.GenLabelEUR62)
        Me.GenGroupBox9.Controls.Add(Me.GenLabel39)
        Me.GenGroupBox9.Controls.Add(Me.curBauhelferBeitragssumme)
        Me.GenGroupBox9.Controls.Add(Me.GenLabelEUR63)
        Me.GenGroupBox9.Controls.Add(Me.GenLabel40)
        Me.GenGroupBox9.Controls.Add(Me.intBauhelferAnzahl)
        Me.GenGroupBox9.Label = "Beitragsermittlung"
        Me.GenGroupBox9.Location = New System.Drawing.Point(1, 5)
        Me.GenGroupBox9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox9.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox9.Name = "GenGroupBox9"
        Me.GenGroupBox9.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox9.Size = New System.Drawing.Size(968, 267)
        Me.GenGroupBox9.TabIndex = 3
        '
        'GenLabel26
        '
        Me.GenLabel26.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel26.Location = New System.Drawing.Point(17, 228)
        Me.GenLabel26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel26.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel26.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel26.Name = "GenLabel26"
        Me.GenLabel26.Size = New System.Drawing.Size(125, 14)
        Me.GenLabel26.TabIndex = 39
        Me.GenLabel26.Text = "Bruttoeinmalbeitrag"
        '
        'curBauhelferBruttoeinmalbeitrag
        '
        Me.curBauhelferBruttoeinmalbeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBauhelferBruttoeinmalbeitrag.EditValue = ""
        Me.curBauhelferBruttoeinmalbeitrag.Fehlermeldung = Nothing
        Me.curBauhelferBruttoeinmalbeitrag.HideValueByDisabling = False
        Me.curBauhelferBruttoeinmalbeitrag.IsError = False
        Me.curBauhelferBruttoeinmalbeitrag.IsPflichtfeld = False
        Me.curBauhelferBruttoeinmalbeitrag.IsReadOnly = True
        Me.curBauhelferBruttoeinmalbeitrag.KillValueByDisabling = True
        Me.curBauhelferBruttoeinmalbeitrag.Location = New System.Drawing.Point(231, 224)
        Me.curBauhelferBruttoeinmalbeitrag.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBauhelferBruttoeinmalbeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBauhelferBruttoeinmalbeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBauhelferBruttoeinmalbeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBauhelferBruttoeinmalbeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBauhelferBruttoeinmalbeitrag.Name = "curBauhelferBruttoeinmalbeitrag"
        Me.curBauhelferBruttoeinmalbeitrag.NullByDisabled = True
        Me.curBauhelferBruttoeinmalbeitrag.NumericFormat = "n2"
        Me.curBauhelferBruttoeinmalbeitrag.Precision = 2
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBauhelferBruttoeinmalbeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferBruttoeinmalbeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferBruttoeinmalbeitrag.Properties.Appearance.Options.UseFont = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBauhelferBruttoeinmalbeitrag.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBauhelferBruttoeinmalbeitrag.Properties.AutoHeight = False
        Me.curBauhelferBruttoeinmalbeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBauhelferBruttoeinmalbeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBauhelferBruttoeinmalbeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBauhelferBruttoeinmalbeitrag.Properties.ReadOnly = True
        Me.curBauhelferBruttoeinmalbeitrag.Round1000 = False
        Me.curBauhelferBruttoeinmalbeitrag.ShowErrorMsg = True
        Me.curBauhelferBruttoeinmalbeitrag.ShowZeroValue = False
        Me.curBauhelferBruttoeinmalbeitrag.Size = New System.Drawing.Size(80, 25)
        Me.curBauhelferBruttoeinmalbeitrag.TabIndex = 40
        Me.curBauhelferBruttoeinmalbeitrag.TabStop = False
        '
        'GenLabelEUR58
        '
        Me.GenLabelEUR58.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR58.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR58.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR58.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR58.Location = New System.Drawing.Point(315, 228)
        Me.GenLabelEUR58.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR58.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR58.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR58.Name = "GenLabelEUR58"
        Me.GenLabelEUR58.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR58.TabIndex = 41
        Me.GenLabelEUR58.Text = "€"
        '
        'GenLabel35
        '
        Me.GenLabel35.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel35.Location = New System.Drawing.Point(17, 196)
        Me.GenLabel35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel35.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel35.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel35.Name = "GenLabel35"
        Me.GenLabel35.Size = New System.Drawing.Size(121, 14)
        Me.GenLabel35.TabIndex = 36
        Me.GenLabel35.Text = "Nettoeinmalbeitrag"
        '
        'curBauhelferNettoeinmalbeitrag
        '
        Me.curBauhelferNettoeinmalbeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBauhelferNettoeinmalbeitrag.EditValue = ""
        Me.curBauhelferNettoeinmalbeitrag.Fehlermeldung = Nothing
        Me.curBauhelferNettoeinmalbeitrag.HideValueByDisabling = False
        Me.curBauhelferNettoeinmalbeitrag.IsError = False
        Me.curBauhelferNettoeinmalbeitrag.IsPflichtfeld = False
        Me.curBauhelferNettoeinmalbeitrag.IsReadOnly = True
        Me.curBauhelferNettoeinmalbeitrag.KillValueByDisabling = True
        Me.curBauhelferNettoeinmalbeitrag.Location = New System.Drawing.Point(231, 192)
        Me.curBauhelferNettoeinmalbeitrag.Margin = New System.Windows.Forms.Padding(10, 20, 4, 3)
        Me.curBauhelferNettoeinmalbeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBauhelferNettoeinmalbeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBauhelferNettoeinmalbeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBauhelferNettoeinmalbeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBauhelferNettoeinmalbeitrag.Name = "curBauhelferNettoeinmalbeitrag"
        Me.curBauhelferNettoeinmalbeitrag.NullByDisabled = True
        Me.curBauhelferNettoeinmalbeitrag.NumericFormat = "n2"
        Me.curBauhelferNettoeinmalbeitrag.Precision = 2
        Me.curBauhelferNettoeinmalbeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBauhelferNettoeinmalbeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    End Sub

End Class

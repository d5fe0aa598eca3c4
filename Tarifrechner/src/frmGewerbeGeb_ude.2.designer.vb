Partial Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    'HINWEIS: Die Prozedur "InitializeComponent" wird vom Windows Form-Designer benötigt.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGewerbeGebäude))
        Me.cmdGBZu.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdGBZu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdGBZu.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdGBZu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdGBZu.Appearance.Options.UseBackColor = True
        Me.cmdGBZu.Appearance.Options.UseFont = True
        Me.cmdGBZu.Appearance.Options.UseForeColor = True
        Me.cmdGBZu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdGBZu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdGBZu.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdGBZu.Location = New System.Drawing.Point(804, 5)
        Me.cmdGBZu.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdGBZu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdGBZu.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdGBZu.Name = "cmdGBZu"
        Me.cmdGBZu.Size = New System.Drawing.Size(170, 20)
        Me.cmdGBZu.TabIndex = 14
        Me.cmdGBZu.Text = "Alle Gebäude zuklappen"
        '
        'page03Pauschaldeklaration
        '
        Me.page03Pauschaldeklaration.AutoScroll = True
        Me.page03Pauschaldeklaration.Controls.Add(Me.cmdPDAuf)
        Me.page03Pauschaldeklaration.Controls.Add(Me.cmdPDZu)
        Me.page03Pauschaldeklaration.FireScrollEventOnMouseWheel = True
        Me.page03Pauschaldeklaration.Name = "page03Pauschaldeklaration"
        Me.page03Pauschaldeklaration.PageEnabled = False
        Me.page03Pauschaldeklaration.Size = New System.Drawing.Size(974, 433)
        Me.page03Pauschaldeklaration.Text = "Pauschaldekl./Zusatzgefahren"
        '
        'cmdPDAuf
        '
        Me.cmdPDAuf.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdPDAuf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPDAuf.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdPDAuf.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPDAuf.Appearance.Options.UseBackColor = True
        Me.cmdPDAuf.Appearance.Options.UseFont = True
        Me.cmdPDAuf.Appearance.Options.UseForeColor = True
        Me.cmdPDAuf.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdPDAuf.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdPDAuf.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdPDAuf.Location = New System.Drawing.Point(510, 5)
        Me.cmdPDAuf.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdPDAuf.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPDAuf.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdPDAuf.Name = "cmdPDAuf"
        Me.cmdPDAuf.Size = New System.Drawing.Size(228, 20)
        Me.cmdPDAuf.TabIndex = 17
        Me.cmdPDAuf.Text = "Alle Versicherungsorte aufklappen"
        '
        'cmdPDZu
        '
        Me.cmdPDZu.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdPDZu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPDZu.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdPDZu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPDZu.Appearance.Options.UseBackColor = True
        Me.cmdPDZu.Appearance.Options.UseFont = True
        Me.cmdPDZu.Appearance.Options.UseForeColor = True
        Me.cmdPDZu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdPDZu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdPDZu.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdPDZu.Location = New System.Drawing.Point(748, 5)
        Me.cmdPDZu.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdPDZu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPDZu.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdPDZu.Name = "cmdPDZu"
        Me.cmdPDZu.Size = New System.Drawing.Size(226, 20)
        Me.cmdPDZu.TabIndex = 16
        Me.cmdPDZu.Text = "Alle Versicherungsorte zuklappen"
        '
        'page04Mietverlust
        '
        Me.page04Mietverlust.AutoScroll = True
        Me.page04Mietverlust.Controls.Add(Me.cmdMVAuf)
        Me.page04Mietverlust.Controls.Add(Me.cmdMVZu)
        Me.page04Mietverlust.FireScrollEventOnMouseWheel = True
        Me.page04Mietverlust.Name = "page04Mietverlust"
        Me.page04Mietverlust.PageEnabled = False
        Me.page04Mietverlust.Size = New System.Drawing.Size(974, 433)
        Me.page04Mietverlust.Text = "Mietverlustvers."
        '
        'cmdMVAuf
        '
        Me.cmdMVAuf.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdMVAuf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdMVAuf.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdMVAuf.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdMVAuf.Appearance.Options.UseBackColor = True
        Me.cmdMVAuf.Appearance.Options.UseFont = True
        Me.cmdMVAuf.Appearance.Options.UseForeColor = True
        Me.cmdMVAuf.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdMVAuf.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdMVAuf.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdMVAuf.Location = New System.Drawing.Point(621, 5)
        Me.cmdMVAuf.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdMVAuf.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdMVAuf.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdMVAuf.Name = "cmdMVAuf"
        Me.cmdMVAuf.Size = New System.Drawing.Size(173, 20)
        Me.cmdMVAuf.TabIndex = 17
        Me.cmdMVAuf.Text = "Alle Gebäude aufklappen"
        '
        'cmdMVZu
        '
        Me.cmdMVZu.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdMVZu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdMVZu.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdMVZu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdMVZu.Appearance.Options.UseBackColor = True
        Me.cmdMVZu.Appearance.Options.UseFont = True
        Me.cmdMVZu.Appearance.Options.UseForeColor = True
        Me.cmdMVZu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdMVZu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdMVZu.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdMVZu.Location = New System.Drawing.Point(804, 5)
        Me.cmdMVZu.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdMVZu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdMVZu.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdMVZu.Name = "cmdMVZu"
        Me.cmdMVZu.Size = New System.Drawing.Size(170, 20)
        Me.cmdMVZu.TabIndex = 16
        Me.cmdMVZu.Text = "Alle Gebäude zuklappen"
        '
        'page05Glas
        '
        Me.page05Glas.AutoScroll = True
        Me.page05Glas.Controls.Add(Me.cmdGLAuf)
        Me.page05Glas.Controls.Add(Me.cmdGLZu)
        Me.page05Glas.FireScrollEventOnMouseWheel = True
        Me.page05Glas.Name = "page05Glas"
        Me.page05Glas.PageEnabled = False
        Me.page05Glas.Size = New System.Drawing.Size(974, 433)
        Me.page05Glas.Text = "Glasvers."
        '
        'cmdGLAuf
        '
        Me.cmdGLAuf.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdGLAuf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdGLAuf.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdGLAuf.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdGLAuf.Appearance.Options.UseBackColor = True
        Me.cmdGLAuf.Appearance.Options.UseFont = True
        Me.cmdGLAuf.Appearance.Options.UseForeColor = True
        Me.cmdGLAuf.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdGLAuf.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdGLAuf.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdGLAuf.Location = New System.Drawing.Point(621, 5)
        Me.cmdGLAuf.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdGLAuf.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdGLAuf.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdGLAuf.Name = "cmdGLAuf"
        Me.cmdGLAuf.Size = New System.Drawing.Size(173, 20)
        Me.cmdGLAuf.TabIndex = 17
        Me.cmdGLAuf.Text = "Alle Gebäude aufklappen"
        '
        'cmdGLZu
        '
        Me.cmdGLZu.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdGLZu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdGLZu.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdGLZu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdGLZu.Appearance.Options.UseBackColor = True
        Me.cmdGLZu.Appearance.Options.UseFont = True
        Me.cmdGLZu.Appearance.Options.UseForeColor = True
        Me.cmdGLZu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdGLZu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdGLZu.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdGLZu.Location = New System.Drawing.Point(804, 5)
        Me.cmdGLZu.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdGLZu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdGLZu.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdGLZu.Name = "cmdGLZu"
        Me.cmdGLZu.Size = New System.Drawing.Size(170, 20)
        Me.cmdGLZu.TabIndex = 16
        Me.cmdGLZu.Text = "Alle Gebäude zuklappen"
        '
        'page05bTerror
        '
        Me.page05bTerror.Controls.Add(Me.grp03Terror)
        Me.page05bTerror.Name = "page05bTerror"
        Me.page05bTerror.Size = New System.Drawing.Size(974, 433)
        Me.page05bTerror.Text = "Terror"
        '
        'grp03Terror
        '
        Me.grp03Terror.AktivesPanel = False
        Me.grp03Terror.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp03Terror.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp03Terror.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03Terror.Appearance.Options.UseBackColor = True
        Me.grp03Terror.Appearance.Options.UseBorderColor = True
        Me.grp03Terror.Appearance.Options.UseFont = True
        Me.grp03Terror.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03Terror.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp03Terror.AppearanceCaption.Options.UseFont = True
        Me.grp03Terror.AppearanceCaption.Options.UseForeColor = True
        Me.grp03Terror.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03Terror.Controls.Add(Me.GenLabel4)
        Me.grp03Terror.Controls.Add(Me.infoTerror)
        Me.grp03Terror.Controls.Add(Me.GenLabel9)
        Me.grp03Terror.Controls.Add(Me.bsTerror)
        Me.grp03Terror.Controls.Add(Me.chkTerror)
        Me.grp03Terror.Label = "Mitversicherung von Schäden durch Terrorakte"
        Me.grp03Terror.Location = New System.Drawing.Point(8, 8)
        Me.grp03Terror.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03Terror.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03Terror.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03Terror.Name = "grp03Terror"
        Me.grp03Terror.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03Terror.Size = New System.Drawing.Size(941, 89)
        Me.grp03Terror.TabIndex = 24
        Me.grp03Terror.UseDisabledStatePainter = False
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel4.Location = New System.Drawing.Point(500, 27)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel4.TabIndex = 461
        Me.GenLabel4.Text = "FE"
        Me.GenLabel4.ToolTip = "Feuer"
        Me.GenLabel4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'infoTerror
        '
        Me.infoTerror.Image = CType(resources.GetObject("infoTerror.Image"), System.Drawing.Image)
        Me.infoTerror.Location = New System.Drawing.Point(208, 53)
        Me.infoTerror.Margin = New System.Windows.Forms.Padding(0)
        Me.infoTerror.Name = "infoTerror"
        Me.infoTerror.Size = New System.Drawing.Size(14, 14)
        Me.infoTerror.TabIndex = 464
        Me.infoTerror.TabStop = False
        '
        'GenLabel9
        '
        Me.GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel9.Location = New System.Drawing.Point(564, 52)
        Me.GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel9.TabIndex = 26
        Me.GenLabel9.Text = "‰"
        '
        'bsTerror
        '
        Me.bsTerror.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTerror.EditValue = ""
        Me.bsTerror.Fehlermeldung = Nothing
        Me.bsTerror.HideValueByDisabling = False
        Me.bsTerror.IsError = False
        Me.bsTerror.IsPflichtfeld = False
        Me.bsTerror.IsReadOnly = True
        Me.bsTerror.KillValueByDisabling = True
        Me.bsTerror.Location = New System.Drawing.Point(500, 49)
        Me.bsTerror.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsTerror.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsTerror.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTerror.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsTerror.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsTerror.Name = "bsTerror"
        Me.bsTerror.NullByDisabled = True
        Me.bsTerror.NumericFormat = "n3"
        Me.bsTerror.Precision = 3
        Me.bsTerror.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsTerror.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerror.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsTerror.Properties.Appearance.Options.UseFont = True
        Me.bsTerror.Properties.Appearance.Options.UseForeColor = True
        Me.bsTerror.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsTerror.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerror.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsTerror.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsTerror.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsTerror.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsTerror.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsTerror.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsTerror.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTerror.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerror.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsTerror.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsTerror.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsTerror.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsTerror.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerror.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsTerror.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsTerror.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsTerror.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsTerror.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsTerror.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsTerror.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTerror.Properties.AutoHeight = False
        Me.bsTerror.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.bsTerror.Properties.DisplayFormat.FormatString = "c2"
        Me.bsTerror.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsTerror.Properties.EditFormat.FormatString = "c2"
        Me.bsTerror.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsTerror.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsTerror.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsTerror.Properties.ReadOnly = True
        Me.bsTerror.Round1000 = False
        Me.bsTerror.ShowErrorMsg = True
        Me.bsTerror.ShowZeroValue = False
        Me.bsTerror.Size = New System.Drawing.Size(60, 25)
        Me.bsTerror.TabIndex = 25
        Me.bsTerror.TabStop = False
        '
        'chkTerror
        '
        Me.chkTerror.EditValue = True
        Me.chkTerror.Fehlermeldung = Nothing
        Me.chkTerror.IsError = False
        Me.chkTerror.IsPflichtfeld = False
        Me.chkTerror.KillCheckByDisabling = False
        Me.chkTerror.Location = New System.Drawing.Point(9, 51)
        Me.chkTerror.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkTerror.Name = "chkTerror"
        Me.chkTerror.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkTerror.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkTerror.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkTerror.Properties.Appearance.Options.UseBackColor = True
        Me.chkTerror.Properties.Appearance.Options.UseFont = True
        Me.chkTerror.Properties.Appearance.Options.UseForeColor = True
        Me.chkTerror.Properties.Appearance.Options.UseTextOptions = True
        Me.chkTerror.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkTerror.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkTerror.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkTerror.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkTerror.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkTerror.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkTerror.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkTerror.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkTerror.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkTerror.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkTerror.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkTerror.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkTerror.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkTerror.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkTerror.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkTerror.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkTerror.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkTerror.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkTerror.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkTerror.Properties.AutoWidth = True
        Me.chkTerror.Properties.Caption = "(Wieder-) Einschluss Terror"
        Me.chkTerror.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkTerror.Size = New System.Drawing.Size(194, 19)
        Me.chkTerror.TabIndex = 24
        Me.chkTerror.Tag = "Save"
        '
        'page06Rechenweg
        '
        Me.page06Rechenweg.Controls.Add(Me.cmdRechenweg)
        Me.page06Rechenweg.Controls.Add(Me.cmdRWAuf)
        Me.page06Rechenweg.Controls.Add(Me.cmdRWZu)
        Me.page06Rechenweg.Name = "page06Rechenweg"
        Me.page06Rechenweg.Size = New System.Drawing.Size(974, 433)
        Me.page06Rechenweg.Text = "Rechenweg"
        '
        'cmdRechenweg
        '
        Me.cmdRechenweg.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdRechenweg.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdRechenweg.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdRechenweg.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdRechenweg.Appearance.Options.UseBackColor = True
        Me.cmdRechenweg.Appearance.Options.UseFont = True
        Me.cmdRechenweg.Appearance.Options.UseForeColor = True
        Me.cmdRechenweg.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdRechenweg.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdRechenweg.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdRechenweg.Location = New System.Drawing.Point(458, 5)
        Me.cmdRechenweg.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdRechenweg.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdRechenweg.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdRechenweg.Name = "cmdRechenweg"
        Me.cmdRechenweg.Size = New System.Drawing.Size(153, 20)
        Me.cmdRechenweg.TabIndex = 18
        Me.cmdRechenweg.Text = "Rechenweg drucken"
        '
        'cmdRWAuf
        '
        Me.cmdRWAuf.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdRWAuf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdRWAuf.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdRWAuf.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdRWAuf.Appearance.Options.UseBackColor = True
        Me.cmdRWAuf.Appearance.Options.UseFont = True
        Me.cmdRWAuf.Appearance.Options.UseForeColor = True
        Me.cmdRWAuf.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdRWAuf.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdRWAuf.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdRWAuf.Location = New System.Drawing.Point(621, 5)
        Me.cmdRWAuf.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdRWAuf.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdRWAuf.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdRWAuf.Name = "cmdRWAuf"
        Me.cmdRWAuf.Size = New System.Drawing.Size(173, 20)
        Me.cmdRWAuf.TabIndex = 17
        Me.cmdRWAuf.Text = "Alle Gebäude aufklappen"
        '
        'cmdRWZu
        '
        Me.cmdRWZu.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdRWZu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdRWZu.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdRWZu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdRWZu.Appearance.Options.UseBackColor = True
        Me.cmdRWZu.Appearance.Options.UseFont = True
        Me.cmdRWZu.Appearance.Options.UseForeColor = True
        Me.cmdRWZu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdRWZu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdRWZu.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdRWZu.Location = New System.Drawing.Point(804, 5)
        Me.cmdRWZu.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdRWZu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdRWZu.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdRWZu.Name = "cmdRWZu"
        Me.cmdRWZu.Size = New System.Drawing.Size(170, 20)
        Me.cmdRWZu.TabIndex = 16
        Me.cmdRWZu.Text = "Alle Gebäude zuklappen"
        '
        'pg00Modell
        '
        Me.pg00Modell.Controls.Add(Me.grpModell3)
        Me.pg00Modell.Controls.Add(Me.grpModell2)
        Me.pg00Modell.Controls.Add(Me.grpModell1)
        Me.pg00Modell.Name = "pg00Modell"
        Me.pg00Modell.Size = New System.Drawing.Size(989, 619)
        Me.pg00Modell.Text = "Modellauswahl"
        '
        'grpModell3
        '
        Me.grpModell3.AktivesPanel = False
        Me.grpModell3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpModell3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpModell3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell3.Appearance.Options.UseBackColor = True
        Me.grpModell3.Appearance.Options.UseBorderColor = True
        Me.grpModell3.Appearance.Options.UseFont = True
        Me.grpModell3.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpModell3.AppearanceCaption.Options.UseFont = True
        Me.grpModell3.AppearanceCaption.Options.UseForeColor = True
        Me.grpModell3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpModell3.Controls.Add(Me.lblModell3gewählt)
        Me.grpModell3.Controls.Add(Me.cmdModell3)
        Me.grpModell3.Controls.Add(Me.lblModell3)
        Me.grpModell3.Label = "Rohbau ohne Anschlussdeckung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpModell3.Location = New System.Drawing.Point(7, 225)
        Me.grpModell3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpModell3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpModell3.Margin = New System.Windows.Forms.Padding(5)
        Me.grpModell3.Name = "grpModell3"
        Me.grpModell3.Padding = New System.Windows.Forms.Padding(5)
        Me.grpModell3.Size = New System.Drawing.Size(977, 100)
        Me.grpModell3.TabIndex = 0
        Me.grpModell3.Visible = False
        '
        'lblModell3gewählt
        '
        Me.lblModell3gewählt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell3gewählt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell3gewählt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell3gewählt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblModell3gewählt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModell3gewählt.Location = New System.Drawing.Point(869, 69)
        Me.lblModell3gewählt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell3gewählt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell3gewählt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell3gewählt.Name = "lblModell3gewählt"
        Me.lblModell3gewählt.Size = New System.Drawing.Size(96, 16)
        Me.lblModell3gewählt.TabIndex = 3
        Me.lblModell3gewählt.Text = "ausgewählt"
        Me.lblModell3gewählt.Visible = False
        '
        'cmdModell3
        '
        Me.cmdModell3.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdModell3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.cmdModell3.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModell3.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdModell3.Appearance.Options.UseBackColor = True
        Me.cmdModell3.Appearance.Options.UseFont = True
        Me.cmdModell3.Appearance.Options.UseForeColor = True
        Me.cmdModell3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdModell3.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdModell3.Location = New System.Drawing.Point(869, 63)
        Me.cmdModell3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdModell3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdModell3.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdModell3.Name = "cmdModell3"
        Me.cmdModell3.Size = New System.Drawing.Size(96, 25)
        Me.cmdModell3.TabIndex = 2
        Me.cmdModell3.Text = "Auswählen"
        '
        'lblModell3
        '
        Me.lblModell3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblModell3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModell3.Location = New System.Drawing.Point(17, 33)
        Me.lblModell3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell3.Name = "lblModell3"
        Me.lblModell3.Size = New System.Drawing.Size(503, 42)
        Me.lblModell3.TabIndex = 1
        Me.lblModell3.Text = resources.GetString("lblModell3.Text")
        '
        'grpModell2
        '
        Me.grpModell2.AktivesPanel = False
        Me.grpModell2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpModell2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpModell2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell2.Appearance.Options.UseBackColor = True
        Me.grpModell2.Appearance.Options.UseBorderColor = True
        Me.grpModell2.Appearance.Options.UseFont = True
        Me.grpModell2.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell2.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpModell2.AppearanceCaption.Options.UseFont = True
        Me.grpModell2.AppearanceCaption.Options.UseForeColor = True
        Me.grpModell2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpModell2.Controls.Add(Me.lblModell2gewählt)
        Me.grpModell2.Controls.Add(Me.cmdModell2)
        Me.grpModell2.Controls.Add(Me.lblModell2)
        Me.grpModell2.Label = "Rohbau mit Anschlussdeckung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpModell2.Location = New System.Drawing.Point(7, 115)
        Me.grpModell2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpModell2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpModell2.Margin = New System.Windows.Forms.Padding(5)
        Me.grpModell2.Name = "grpModell2"
        Me.grpModell2.Padding = New System.Windows.Forms.Padding(5)
        Me.grpModell2.Size = New System.Drawing.Size(977, 100)
        Me.grpModell2.TabIndex = 0
        '
        'lblModell2gewählt
        '
        Me.lblModell2gewählt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell2gewählt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell2gewählt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell2gewählt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblModell2gewählt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModell2gewählt.Location = New System.Drawing.Point(869, 69)
        Me.lblModell2gewählt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell2gewählt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell2gewählt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell2gewählt.Name = "lblModell2gewählt"
        Me.lblModell2gewählt.Size = New System.Drawing.Size(96, 16)
        Me.lblModell2gewählt.TabIndex = 3
        Me.lblModell2gewählt.Text = "ausgewählt"
        Me.lblModell2gewählt.Visible = False
        '
        'cmdModell2
        '
        Me.cmdModell2.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdModell2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.cmdModell2.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModell2.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdModell2.Appearance.Options.UseBackColor = True
        Me.cmdModell2.Appearance.Options.UseFont = True
        Me.cmdModell2.Appearance.Options.UseForeColor = True
        Me.cmdModell2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdModell2.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdModell2.Location = New System.Drawing.Point(869, 63)
        Me.cmdModell2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdModell2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdModell2.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdModell2.Name = "cmdModell2"
        Me.cmdModell2.Size = New System.Drawing.Size(96, 25)
        Me.cmdModell2.TabIndex = 2
        Me.cmdModell2.Text = "Auswählen"
    End Sub

End Class

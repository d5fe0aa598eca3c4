Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGewerbe))
        '
        'bsCalc_GBS_F
        '
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_F.Properties.AutoHeight = False
        Me.bsCalc_GBS_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_GBS_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_F.Properties.ReadOnly = True
        Me.bsCalc_GBS_F.Round1000 = False
        Me.bsCalc_GBS_F.ShowErrorMsg = True
        Me.bsCalc_GBS_F.ShowZeroValue = False
        Me.bsCalc_GBS_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_F.TabIndex = 6
        Me.bsCalc_GBS_F.TabStop = False
        '
        'unitCalc_GBS_F
        '
        Me.unitCalc_GBS_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_GBS_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_GBS_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_GBS_F.Location = New System.Drawing.Point(404, 64)
        Me.unitCalc_GBS_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_F.Name = "unitCalc_GBS_F"
        Me.unitCalc_GBS_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_F.TabIndex = 8
        Me.unitCalc_GBS_F.Text = "‰"
        '
        'chkCalc_ST
        '
        Me.chkCalc_ST.EditValue = True
        Me.chkCalc_ST.Fehlermeldung = Nothing
        Me.chkCalc_ST.IsError = False
        Me.chkCalc_ST.IsPflichtfeld = False
        Me.chkCalc_ST.KillCheckByDisabling = False
        Me.chkCalc_ST.Location = New System.Drawing.Point(700, 30)
        Me.chkCalc_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_ST.Name = "chkCalc_ST"
        Me.chkCalc_ST.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_ST.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_ST.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.Caption = "ST"
        Me.chkCalc_ST.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_ST.Size = New System.Drawing.Size(63, 19)
        Me.chkCalc_ST.TabIndex = 4
        Me.chkCalc_ST.Tag = "Save"
        Me.chkCalc_ST.ToolTip = "Sturm/Hagel"
        '
        'chkCalc_LW
        '
        Me.chkCalc_LW.EditValue = True
        Me.chkCalc_LW.Fehlermeldung = Nothing
        Me.chkCalc_LW.IsError = False
        Me.chkCalc_LW.IsPflichtfeld = False
        Me.chkCalc_LW.KillCheckByDisabling = False
        Me.chkCalc_LW.Location = New System.Drawing.Point(580, 30)
        Me.chkCalc_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_LW.Name = "chkCalc_LW"
        Me.chkCalc_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_LW.Properties.Caption = "LW"
        Me.chkCalc_LW.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_LW.Size = New System.Drawing.Size(63, 19)
        Me.chkCalc_LW.TabIndex = 3
        Me.chkCalc_LW.Tag = "Save"
        Me.chkCalc_LW.ToolTip = "Leitungswasser"
        '
        'grpCalc_9_SBVarianten
        '
        Me.grpCalc_9_SBVarianten.AktivesPanel = False
        Me.grpCalc_9_SBVarianten.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpCalc_9_SBVarianten.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpCalc_9_SBVarianten.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_9_SBVarianten.Appearance.Options.UseBackColor = True
        Me.grpCalc_9_SBVarianten.Appearance.Options.UseBorderColor = True
        Me.grpCalc_9_SBVarianten.Appearance.Options.UseFont = True
        Me.grpCalc_9_SBVarianten.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_9_SBVarianten.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpCalc_9_SBVarianten.AppearanceCaption.Options.UseFont = True
        Me.grpCalc_9_SBVarianten.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalc_9_SBVarianten.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.PictureBox9)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.cmbCalcSB_ST)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.cmbCalcSB_LW)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.cmbCalcSB_ED)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.unitCalcSB_ST)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.perCalcSB_ST)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.unitCalcSB_LW)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.perCalcSB_LW)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.unitCalcSB_ED)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.perCalcSB_ED)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.lblCalcSBRabatt)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.lblCalcSB_ST)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.lblCalcSelbstbehalt)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.lblCalcSB_LW)
        Me.grpCalc_9_SBVarianten.Controls.Add(Me.lblCalcSB_ED)
        Me.grpCalc_9_SBVarianten.Enabled = False
        Me.grpCalc_9_SBVarianten.Label = "Selbstbehaltvarianten (gemäß Ziffer 3.3)"
        Me.grpCalc_9_SBVarianten.Location = New System.Drawing.Point(0, 2234)
        Me.grpCalc_9_SBVarianten.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_9_SBVarianten.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_9_SBVarianten.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_9_SBVarianten.Name = "grpCalc_9_SBVarianten"
        Me.grpCalc_9_SBVarianten.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_9_SBVarianten.Size = New System.Drawing.Size(944, 119)
        Me.grpCalc_9_SBVarianten.TabIndex = 10
        Me.grpCalc_9_SBVarianten.UseDisabledStatePainter = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(919, 25)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox9.TabIndex = 461
        Me.PictureBox9.TabStop = False
        '
        'cmbCalcSB_ST
        '
        Me.cmbCalcSB_ST.Enabled = False
        Me.cmbCalcSB_ST.Fehlermeldung = Nothing
        Me.cmbCalcSB_ST.IsError = False
        Me.cmbCalcSB_ST.IsPflichtfeld = False
        Me.cmbCalcSB_ST.IsReadOnly = False
        Me.cmbCalcSB_ST.Location = New System.Drawing.Point(700, 47)
        Me.cmbCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalcSB_ST.Name = "cmbCalcSB_ST"
        Me.cmbCalcSB_ST.OnlyListentries = True
        Me.cmbCalcSB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.Appearance.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_ST.Properties.AutoHeight = False
        Me.cmbCalcSB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalcSB_ST.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cmbCalcSB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalcSB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalcSB_ST.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbCalcSB_ST.ShowErrorMsg = True
        Me.cmbCalcSB_ST.Size = New System.Drawing.Size(80, 25)
        Me.cmbCalcSB_ST.TabIndex = 6
        Me.cmbCalcSB_ST.Tag = "Save"
        '
        'cmbCalcSB_LW
        '
        Me.cmbCalcSB_LW.Enabled = False
        Me.cmbCalcSB_LW.Fehlermeldung = Nothing
        Me.cmbCalcSB_LW.IsError = False
        Me.cmbCalcSB_LW.IsPflichtfeld = False
        Me.cmbCalcSB_LW.IsReadOnly = False
        Me.cmbCalcSB_LW.Location = New System.Drawing.Point(580, 47)
        Me.cmbCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalcSB_LW.Name = "cmbCalcSB_LW"
        Me.cmbCalcSB_LW.OnlyListentries = True
        Me.cmbCalcSB_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.Appearance.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_LW.Properties.AutoHeight = False
        Me.cmbCalcSB_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalcSB_LW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cmbCalcSB_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalcSB_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalcSB_LW.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbCalcSB_LW.ShowErrorMsg = True
        Me.cmbCalcSB_LW.Size = New System.Drawing.Size(80, 25)
        Me.cmbCalcSB_LW.TabIndex = 4
        Me.cmbCalcSB_LW.Tag = "Save"
        '
        'cmbCalcSB_ED
        '
        Me.cmbCalcSB_ED.EditValue = ""
        Me.cmbCalcSB_ED.Enabled = False
        Me.cmbCalcSB_ED.Fehlermeldung = Nothing
        Me.cmbCalcSB_ED.IsError = False
        Me.cmbCalcSB_ED.IsPflichtfeld = False
        Me.cmbCalcSB_ED.IsReadOnly = False
        Me.cmbCalcSB_ED.Location = New System.Drawing.Point(460, 47)
        Me.cmbCalcSB_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalcSB_ED.Name = "cmbCalcSB_ED"
        Me.cmbCalcSB_ED.OnlyListentries = True
        Me.cmbCalcSB_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ED.Properties.Appearance.Options.UseFont = True
        Me.cmbCalcSB_ED.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalcSB_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalcSB_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_ED.Properties.AutoHeight = False
        Me.cmbCalcSB_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalcSB_ED.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cmbCalcSB_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalcSB_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalcSB_ED.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbCalcSB_ED.ShowErrorMsg = True
        Me.cmbCalcSB_ED.Size = New System.Drawing.Size(80, 25)
        Me.cmbCalcSB_ED.TabIndex = 2
        Me.cmbCalcSB_ED.Tag = "Save"
        '
        'unitCalcSB_ST
        '
        Me.unitCalcSB_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalcSB_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalcSB_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalcSB_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalcSB_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalcSB_ST.Location = New System.Drawing.Point(764, 84)
        Me.unitCalcSB_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalcSB_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalcSB_ST.Name = "unitCalcSB_ST"
        Me.unitCalcSB_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalcSB_ST.TabIndex = 13
        Me.unitCalcSB_ST.Text = "%"
        '
        'perCalcSB_ST
        '
        Me.perCalcSB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_ST.EditValue = ""
        Me.perCalcSB_ST.Fehlermeldung = Nothing
        Me.perCalcSB_ST.HideValueByDisabling = False
        Me.perCalcSB_ST.IsError = False
        Me.perCalcSB_ST.IsPflichtfeld = False
        Me.perCalcSB_ST.IsReadOnly = True
        Me.perCalcSB_ST.KillValueByDisabling = True
        Me.perCalcSB_ST.Location = New System.Drawing.Point(700, 79)
        Me.perCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalcSB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalcSB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalcSB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalcSB_ST.Name = "perCalcSB_ST"
        Me.perCalcSB_ST.NullByDisabled = True
        Me.perCalcSB_ST.NumericFormat = "n0"
        Me.perCalcSB_ST.Precision = 0
        Me.perCalcSB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalcSB_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalcSB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalcSB_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalcSB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalcSB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalcSB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalcSB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_ST.Properties.AutoHeight = False
        Me.perCalcSB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalcSB_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalcSB_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalcSB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalcSB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalcSB_ST.Properties.ReadOnly = True
        Me.perCalcSB_ST.Round1000 = False
        Me.perCalcSB_ST.ShowErrorMsg = True
        Me.perCalcSB_ST.ShowZeroValue = False
        Me.perCalcSB_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalcSB_ST.TabIndex = 12
        Me.perCalcSB_ST.TabStop = False
        '
        'unitCalcSB_LW
        '
        Me.unitCalcSB_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalcSB_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalcSB_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalcSB_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalcSB_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalcSB_LW.Location = New System.Drawing.Point(644, 84)
        Me.unitCalcSB_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalcSB_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalcSB_LW.Name = "unitCalcSB_LW"
        Me.unitCalcSB_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalcSB_LW.TabIndex = 11
        Me.unitCalcSB_LW.Text = "%"
        '
        'perCalcSB_LW
        '
        Me.perCalcSB_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_LW.EditValue = ""
        Me.perCalcSB_LW.Fehlermeldung = Nothing
        Me.perCalcSB_LW.HideValueByDisabling = False
        Me.perCalcSB_LW.IsError = False
        Me.perCalcSB_LW.IsPflichtfeld = False
        Me.perCalcSB_LW.IsReadOnly = True
        Me.perCalcSB_LW.KillValueByDisabling = True
        Me.perCalcSB_LW.Location = New System.Drawing.Point(580, 79)
        Me.perCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalcSB_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalcSB_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalcSB_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalcSB_LW.Name = "perCalcSB_LW"
        Me.perCalcSB_LW.NullByDisabled = True
        Me.perCalcSB_LW.NumericFormat = "n0"
        Me.perCalcSB_LW.Precision = 0
        Me.perCalcSB_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalcSB_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalcSB_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalcSB_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalcSB_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalcSB_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalcSB_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalcSB_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
    End Sub
End Class

Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart47()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragInhalt))
        '
        'txtBANR
        '
        Me.txtBANR.HideValueByDisabling = False
        Me.txtBANR.IsError = False
        Me.txtBANR.IsPflichtfeld = False
        Me.txtBANR.IsReadOnly = True
        Me.txtBANR.KillValueByDisabling = False
        Me.txtBANR.Location = New System.Drawing.Point(355, 63)
        Me.txtBANR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBANR.Name = "txtBANR"
        Me.txtBANR.Properties.AllowFocused = False
        Me.txtBANR.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBANR.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBANR.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtBANR.Properties.Appearance.Options.UseBackColor = True
        Me.txtBANR.Properties.Appearance.Options.UseFont = True
        Me.txtBANR.Properties.Appearance.Options.UseForeColor = True
        Me.txtBANR.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtBANR.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBANR.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtBANR.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtBANR.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtBANR.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtBANR.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtBANR.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBANR.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBANR.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtBANR.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBANR.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtBANR.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtBANR.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBANR.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtBANR.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtBANR.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtBANR.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtBANR.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBANR.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBANR.Properties.AutoHeight = False
        Me.txtBANR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtBANR.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtBANR.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtBANR.Properties.ReadOnly = True
        Me.txtBANR.Size = New System.Drawing.Size(48, 25)
        Me.txtBANR.TabIndex = 7
        Me.txtBANR.TabStop = False
        '
        'lblBANR
        '
        Me.lblBANR.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBANR.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBANR.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBANR.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBANR.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBANR.Location = New System.Drawing.Point(316, 68)
        Me.lblBANR.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBANR.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBANR.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblBANR.Name = "lblBANR"
        Me.lblBANR.Size = New System.Drawing.Size(33, 14)
        Me.lblBANR.TabIndex = 6
        Me.lblBANR.Text = "BANR"
        '
        'cmbHauptwagnis
        '
        Me.cmbHauptwagnis.Location = New System.Drawing.Point(115, 32)
        Me.cmbHauptwagnis.Name = "cmbHauptwagnis"
        Me.cmbHauptwagnis.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.Appearance.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AutoHeight = False
        Me.cmbHauptwagnis.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbHauptwagnis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbHauptwagnis.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbHauptwagnis.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbHauptwagnis.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbHauptwagnis.Properties.ValidateOnEnterKey = True
        Me.cmbHauptwagnis.Size = New System.Drawing.Size(467, 25)
        Me.cmbHauptwagnis.TabIndex = 1
        Me.cmbHauptwagnis.Tag = "Save"
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel2.Location = New System.Drawing.Point(17, 135)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(92, 16)
        Me.GenLabel2.TabIndex = 21
        Me.GenLabel2.Text = "Sparten"
        '
        'infoTarifSpezial1
        '
        Me.infoTarifSpezial1.Image = CType(resources.GetObject("infoTarifSpezial1.Image"), System.Drawing.Image)
        Me.infoTarifSpezial1.Location = New System.Drawing.Point(438, 18)
        Me.infoTarifSpezial1.Margin = New System.Windows.Forms.Padding(0)
        Me.infoTarifSpezial1.Name = "infoTarifSpezial1"
        Me.infoTarifSpezial1.Size = New System.Drawing.Size(14, 14)
        Me.infoTarifSpezial1.TabIndex = 31
        Me.infoTarifSpezial1.TabStop = False
        Me.infoTarifSpezial1.Visible = False
        '
        'infoTarifGewerbe1
        '
        Me.infoTarifGewerbe1.Image = CType(resources.GetObject("infoTarifGewerbe1.Image"), System.Drawing.Image)
        Me.infoTarifGewerbe1.Location = New System.Drawing.Point(324, 19)
        Me.infoTarifGewerbe1.Margin = New System.Windows.Forms.Padding(0)
        Me.infoTarifGewerbe1.Name = "infoTarifGewerbe1"
        Me.infoTarifGewerbe1.Size = New System.Drawing.Size(14, 14)
        Me.infoTarifGewerbe1.TabIndex = 30
        Me.infoTarifGewerbe1.TabStop = False
        Me.infoTarifGewerbe1.Visible = False
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(143, 17)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(92, 16)
        Me.GenLabel1.TabIndex = 17
        Me.GenLabel1.Text = "Tarif"
        Me.GenLabel1.Visible = False
        '
        'cmdSearch
        '
        Me.cmdSearch.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdSearch.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdSearch.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdSearch.Appearance.Options.UseBackColor = True
        Me.cmdSearch.Appearance.Options.UseFont = True
        Me.cmdSearch.Appearance.Options.UseForeColor = True
        Me.cmdSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdSearch.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdSearch.Location = New System.Drawing.Point(436, 68)
        Me.cmdSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdSearch.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(146, 20)
        Me.cmdSearch.TabIndex = 8
        Me.cmdSearch.TabStop = False
        Me.cmdSearch.Text = "Hauptwagnis suchen"
        '
        'chkCalc_BHV
        '
        Me.chkCalc_BHV.Enabled = False
        Me.chkCalc_BHV.Fehlermeldung = Nothing
        Me.chkCalc_BHV.IsError = False
        Me.chkCalc_BHV.IsPflichtfeld = False
        Me.chkCalc_BHV.KillCheckByDisabling = False
        Me.chkCalc_BHV.Location = New System.Drawing.Point(409, 133)
        Me.chkCalc_BHV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCalc_BHV.Name = "chkCalc_BHV"
        Me.chkCalc_BHV.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_BHV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_BHV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_BHV.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_BHV.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_BHV.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_BHV.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_BHV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_BHV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_BHV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_BHV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_BHV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_BHV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_BHV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_BHV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_BHV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_BHV.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_BHV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_BHV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_BHV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_BHV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_BHV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_BHV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_BHV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_BHV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_BHV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_BHV.Properties.Caption = "BHV"
        Me.chkCalc_BHV.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_BHV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_BHV.Size = New System.Drawing.Size(50, 19)
        Me.chkCalc_BHV.TabIndex = 26
        Me.chkCalc_BHV.Tag = "Save"
        Me.chkCalc_BHV.ToolTip = "Betriebshaftpflichtversicherung"
        Me.chkCalc_BHV.Visible = False
        '
        'chkCalc_TV
        '
        Me.chkCalc_TV.Enabled = False
        Me.chkCalc_TV.Fehlermeldung = Nothing
        Me.chkCalc_TV.IsError = False
        Me.chkCalc_TV.IsPflichtfeld = False
        Me.chkCalc_TV.KillCheckByDisabling = False
        Me.chkCalc_TV.Location = New System.Drawing.Point(353, 133)
        Me.chkCalc_TV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCalc_TV.Name = "chkCalc_TV"
        Me.chkCalc_TV.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_TV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_TV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_TV.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_TV.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_TV.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_TV.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_TV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_TV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_TV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_TV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_TV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_TV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_TV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_TV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_TV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_TV.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_TV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_TV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_TV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_TV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_TV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_TV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_TV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_TV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_TV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_TV.Properties.Caption = "EL"
        Me.chkCalc_TV.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_TV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_TV.Size = New System.Drawing.Size(50, 19)
        Me.chkCalc_TV.TabIndex = 25
        Me.chkCalc_TV.Tag = "Save"
        Me.chkCalc_TV.ToolTip = "Elektronikversicherung"
        Me.chkCalc_TV.Visible = False
        '
        'chkCalc_GG
        '
        Me.chkCalc_GG.EditValue = True
        Me.chkCalc_GG.Enabled = False
        Me.chkCalc_GG.Fehlermeldung = Nothing
        Me.chkCalc_GG.IsError = False
        Me.chkCalc_GG.IsPflichtfeld = False
        Me.chkCalc_GG.KillCheckByDisabling = False
        Me.chkCalc_GG.Location = New System.Drawing.Point(115, 133)
        Me.chkCalc_GG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCalc_GG.Name = "chkCalc_GG"
        Me.chkCalc_GG.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_GG.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_GG.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_GG.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_GG.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_GG.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_GG.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_GG.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_GG.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_GG.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_GG.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_GG.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_GG.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_GG.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_GG.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_GG.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_GG.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_GG.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_GG.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_GG.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_GG.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_GG.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_GG.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_GG.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_GG.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_GG.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_GG.Properties.Caption = "FE, ED, LW, ST"
        Me.chkCalc_GG.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_GG.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_GG.Size = New System.Drawing.Size(120, 19)
        Me.chkCalc_GG.TabIndex = 22
        Me.chkCalc_GG.Tag = "Save"
        Me.chkCalc_GG.ToolTip = "Dynamische Sachversicherung/gebündelte Geschäftsversicherung mit den Risiken Feue" & _
            "r, Einbruchdiebstahl, Leitungswasser und Sturm/Hagel"
        '
        'chkCalc_TR
        '
        Me.chkCalc_TR.Enabled = False
        Me.chkCalc_TR.Fehlermeldung = Nothing
        Me.chkCalc_TR.IsError = False
        Me.chkCalc_TR.IsPflichtfeld = False
        Me.chkCalc_TR.KillCheckByDisabling = False
        Me.chkCalc_TR.Location = New System.Drawing.Point(297, 133)
        Me.chkCalc_TR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCalc_TR.Name = "chkCalc_TR"
        Me.chkCalc_TR.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_TR.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_TR.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_TR.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_TR.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_TR.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_TR.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_TR.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_TR.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_TR.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_TR.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_TR.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_TR.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_TR.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_TR.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_TR.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_TR.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_TR.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_TR.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_TR.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_TR.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_TR.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_TR.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_TR.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_TR.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_TR.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_TR.Properties.Caption = "WV"
        Me.chkCalc_TR.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_TR.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_TR.Size = New System.Drawing.Size(50, 19)
        Me.chkCalc_TR.TabIndex = 24
        Me.chkCalc_TR.Tag = "Save"
        Me.chkCalc_TR.ToolTip = "Werkverkehrversicherung"
        Me.chkCalc_TR.Visible = False
        '
        'cmbNavigator
        '
        Me.cmbNavigator.EditValue = ""
        Me.cmbNavigator.Fehlermeldung = Nothing
        Me.cmbNavigator.HideValueByDisabling = False
        Me.cmbNavigator.IsError = False
        Me.cmbNavigator.IsPflichtfeld = False
        Me.cmbNavigator.IsReadOnly = True
        Me.cmbNavigator.KillValueByDisabling = False
        Me.cmbNavigator.Location = New System.Drawing.Point(245, 63)
        Me.cmbNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbNavigator.Name = "cmbNavigator"
        Me.cmbNavigator.Properties.AllowFocused = False
        Me.cmbNavigator.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbNavigator.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbNavigator.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbNavigator.Properties.Appearance.Options.UseBackColor = True
        Me.cmbNavigator.Properties.Appearance.Options.UseFont = True
        Me.cmbNavigator.Properties.Appearance.Options.UseForeColor = True
        Me.cmbNavigator.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.cmbNavigator.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbNavigator.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbNavigator.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbNavigator.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbNavigator.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbNavigator.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbNavigator.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbNavigator.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbNavigator.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbNavigator.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbNavigator.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbNavigator.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.cmbNavigator.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbNavigator.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbNavigator.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbNavigator.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbNavigator.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbNavigator.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbNavigator.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbNavigator.Properties.AutoHeight = False
        Me.cmbNavigator.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cmbNavigator.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbNavigator.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbNavigator.Properties.ReadOnly = True
        Me.cmbNavigator.Size = New System.Drawing.Size(63, 25)
        Me.cmbNavigator.TabIndex = 5
        Me.cmbNavigator.TabStop = False
        '
        'optTarifSpezial
        '
        Me.optTarifSpezial.Fehlermeldung = Nothing
        Me.optTarifSpezial.IsError = False
        Me.optTarifSpezial.IsPflichtfeld = False
        Me.optTarifSpezial.KillCheckByDisabling = False
        Me.optTarifSpezial.Location = New System.Drawing.Point(367, 17)
        Me.optTarifSpezial.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optTarifSpezial.MenuManager = Me.BarManager1
        Me.optTarifSpezial.Name = "optTarifSpezial"
        Me.optTarifSpezial.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optTarifSpezial.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifSpezial.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optTarifSpezial.Properties.Appearance.Options.UseBackColor = True
        Me.optTarifSpezial.Properties.Appearance.Options.UseFont = True
        Me.optTarifSpezial.Properties.Appearance.Options.UseForeColor = True
        Me.optTarifSpezial.Properties.Appearance.Options.UseTextOptions = True
        Me.optTarifSpezial.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifSpezial.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifSpezial.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optTarifSpezial.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optTarifSpezial.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optTarifSpezial.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optTarifSpezial.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifSpezial.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifSpezial.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optTarifSpezial.Properties.AppearanceFocused.Options.UseFont = True
        Me.optTarifSpezial.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optTarifSpezial.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optTarifSpezial.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifSpezial.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifSpezial.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optTarifSpezial.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optTarifSpezial.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optTarifSpezial.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optTarifSpezial.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifSpezial.Properties.AutoWidth = True
        Me.optTarifSpezial.Properties.Caption = "Spezial"
        Me.optTarifSpezial.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.optTarifSpezial.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.optTarifSpezial.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optTarifSpezial.Properties.RadioGroupIndex = 0
        Me.optTarifSpezial.Size = New System.Drawing.Size(68, 19)
        Me.optTarifSpezial.TabIndex = 19
        Me.optTarifSpezial.TabStop = False
        Me.optTarifSpezial.Tag = "Save"
        Me.optTarifSpezial.Visible = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuDatei, Me.mnuBearbeiten, Me.cmdClose, Me.BarButtonItem2, Me.cmdAntrag, Me.cmdAngebot, Me.cmdModellrechnung, Me.cmdCut, Me.cmdCopy, Me.cmdPaste, Me.cmdLoad, Me.cmdSave, Me.objBarStaticItem1, Me.statusBarItem2, Me.cmdPrintAll, Me.cmdAnlagen, Me.objBarItemTarif, Me.cmdFragebögen, Me.mnuTarif, Me.BarButtonItem3, Me.mitemTarifHaupttarif, Me.miteTarifRentadorGewerbe, Me.mitemTarifSpezial, Me.cmdEditAnschreiben, Me.cmdTarif, Me.cmdRechenweg2, Me.cmdResetInput})
        Me.BarManager1.MaxItemId = 29
        '
        'Bar1
        '
        Me.Bar1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Bar1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Bar1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Bar1.Appearance.Options.UseBackColor = True
        Me.Bar1.Appearance.Options.UseFont = True
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSave), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdLoad), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.cmdPrintAll, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "", ""), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEditAnschreiben, True), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdResetInput, True), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdTarif, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'cmdSave
        '
        Me.cmdSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdSave.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdSave.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdSave.Appearance.Options.UseBackColor = True
        Me.cmdSave.Appearance.Options.UseBorderColor = True
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.Appearance.Options.UseForeColor = True
        Me.cmdSave.Caption = "Speichern"
        Me.cmdSave.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.cmdSave.Id = 12
        Me.cmdSave.LargeGlyph = CType(resources.GetObject("cmdSave.LargeGlyph"), System.Drawing.Image)
        Me.cmdSave.Name = "cmdSave"
        '
        'cmdLoad
        '
        Me.cmdLoad.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdLoad.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdLoad.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdLoad.Appearance.Options.UseBackColor = True
        Me.cmdLoad.Appearance.Options.UseBorderColor = True
        Me.cmdLoad.Appearance.Options.UseForeColor = True
        Me.cmdLoad.Caption = "Laden"
        Me.cmdLoad.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.cmdLoad.Id = 11
    End Sub
End Class

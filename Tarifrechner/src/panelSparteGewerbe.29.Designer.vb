Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Wichtig für den Designer - Nicht mit dem Code-Editor ändern
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGewerbe))
        perCalc_Zuschlag1_F.ShowZeroValue = False
        perCalc_Zuschlag1_F.Size = New System.Drawing.Size(60, 25)
        perCalc_Zuschlag1_F.TabIndex = 5
        perCalc_Zuschlag1_F.TabStop = False
        lblCalc_3_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        lblCalc_3_F.Appearance.ForeColor = System.Drawing.Color.Black
        lblCalc_3_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        lblCalc_3_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        lblCalc_3_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_3_F.Location = New System.Drawing.Point(340, 27)
        lblCalc_3_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        lblCalc_3_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_3_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_3_F.Name = "lblCalc_3_F"
        Me.lblCalc_3_F.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_3_F.TabIndex = 0
        lblCalc_3_F.Text = "FE"
        Me.lblCalc_3_F.ToolTip = "Feuer"
        chkCalcGefahren_Zuschlag6.Enabled = False
        chkCalcGefahren_Zuschlag6.Fehlermeldung = Nothing
        chkCalcGefahren_Zuschlag6.IsError = False
        chkCalcGefahren_Zuschlag6.IsPflichtfeld = False
        chkCalcGefahren_Zuschlag6.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(9, 178)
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
        Me.chkCalcGefahren_Zuschlag6.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Caption = "Diskothek, Tanzlokal, usw."
        Me.chkCalcGefahren_Zuschlag6.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(190, 19)
        Me.chkCalcGefahren_Zuschlag6.TabIndex = 31
        Me.chkCalcGefahren_Zuschlag6.Tag = "Save"
        chkCalcGefahren_Zuschlag5.Enabled = False
        chkCalcGefahren_Zuschlag5.Fehlermeldung = Nothing
        chkCalcGefahren_Zuschlag5.IsError = False
        chkCalcGefahren_Zuschlag5.IsPflichtfeld = False
        chkCalcGefahren_Zuschlag5.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag5.Location = New System.Drawing.Point(9, 257)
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
        Me.chkCalcGefahren_Zuschlag5.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag5.Properties.Caption = "Feuergefährliche Betriebe"
        Me.chkCalcGefahren_Zuschlag5.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag5.Size = New System.Drawing.Size(185, 19)
        Me.chkCalcGefahren_Zuschlag5.TabIndex = 28
        Me.chkCalcGefahren_Zuschlag5.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag5.Visible = False
        chkCalcGefahren_Zuschlag4.Enabled = False
        chkCalcGefahren_Zuschlag4.Fehlermeldung = Nothing
        chkCalcGefahren_Zuschlag4.IsError = False
        chkCalcGefahren_Zuschlag4.IsPflichtfeld = False
        chkCalcGefahren_Zuschlag4.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag4.Location = New System.Drawing.Point(9, 145)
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
        Me.chkCalcGefahren_Zuschlag4.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Caption = "Angrenzende Weichdachgebäude"
        Me.chkCalcGefahren_Zuschlag4.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag4.Size = New System.Drawing.Size(235, 19)
        Me.chkCalcGefahren_Zuschlag4.TabIndex = 25
        Me.chkCalcGefahren_Zuschlag4.Tag = "Save"
        chkCalcGefahren_Zuschlag3.Enabled = False
        chkCalcGefahren_Zuschlag3.Fehlermeldung = Nothing
        chkCalcGefahren_Zuschlag3.IsError = False
        chkCalcGefahren_Zuschlag3.IsPflichtfeld = False
        chkCalcGefahren_Zuschlag3.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag3.Location = New System.Drawing.Point(9, 113)
        Me.chkCalcGefahren_Zuschlag3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag3.Name = "chkCalcGefahren_Zuschlag3"
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag3.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag3.Properties.Caption = "Sachen in Traglufthallen (25% SB)"
        Me.chkCalcGefahren_Zuschlag3.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag3.Size = New System.Drawing.Size(237, 19)
        Me.chkCalcGefahren_Zuschlag3.TabIndex = 16
        Me.chkCalcGefahren_Zuschlag3.Tag = "Save"
        chkCalcGefahren_Zuschlag2.Enabled = False
        chkCalcGefahren_Zuschlag2.Fehlermeldung = Nothing
        chkCalcGefahren_Zuschlag2.IsError = False
        chkCalcGefahren_Zuschlag2.IsPflichtfeld = False
        chkCalcGefahren_Zuschlag2.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag2.Location = New System.Drawing.Point(9, 81)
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
        Me.chkCalcGefahren_Zuschlag2.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Caption = "Gebäude mit offenen Seiten"
        Me.chkCalcGefahren_Zuschlag2.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag2.Size = New System.Drawing.Size(199, 19)
        Me.chkCalcGefahren_Zuschlag2.TabIndex = 7
        Me.chkCalcGefahren_Zuschlag2.Tag = "Save"
        chkCalcGefahren_Zuschlag1.Enabled = False
        chkCalcGefahren_Zuschlag1.Fehlermeldung = Nothing
        chkCalcGefahren_Zuschlag1.IsError = False
        chkCalcGefahren_Zuschlag1.IsPflichtfeld = False
        chkCalcGefahren_Zuschlag1.KillCheckByDisabling = False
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
        Me.chkCalcGefahren_Zuschlag1.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Caption = "Außenwände Holz und/oder Dach weich"
        Me.chkCalcGefahren_Zuschlag1.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag1.Size = New System.Drawing.Size(273, 19)
        Me.chkCalcGefahren_Zuschlag1.TabIndex = 4
        Me.chkCalcGefahren_Zuschlag1.Tag = "Save"
        grpCalc_2_Grundbeitragssatz.AktivesPanel = False
        grpCalc_2_Grundbeitragssatz.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        grpCalc_2_Grundbeitragssatz.Appearance.BorderColor = globalLayout.BORDER_COLOR
        grpCalc_2_Grundbeitragssatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        grpCalc_2_Grundbeitragssatz.Appearance.Options.UseBackColor = True
        grpCalc_2_Grundbeitragssatz.Appearance.Options.UseBorderColor = True
        grpCalc_2_Grundbeitragssatz.Appearance.Options.UseFont = True
        grpCalc_2_Grundbeitragssatz.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        grpCalc_2_Grundbeitragssatz.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        grpCalc_2_Grundbeitragssatz.AppearanceCaption.Options.UseFont = True
        grpCalc_2_Grundbeitragssatz.AppearanceCaption.Options.UseForeColor = True
        grpCalc_2_Grundbeitragssatz.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        grpCalc_2_Grundbeitragssatz.Controls.Add(PictureBox27)
        grpCalc_2_Grundbeitragssatz.Controls.Add(PictureBox26)
        grpCalc_2_Grundbeitragssatz.Controls.Add(GenLabel9)
        grpCalc_2_Grundbeitragssatz.Controls.Add(GenLabel3)
        grpCalc_2_Grundbeitragssatz.Controls.Add(PictureBox13)
        grpCalc_2_Grundbeitragssatz.Controls.Add(GenLabelEUR1)
        grpCalc_2_Grundbeitragssatz.Controls.Add(GenLabelEUR5)
        grpCalc_2_Grundbeitragssatz.Controls.Add(lblCalcMindestbeitrag)
        grpCalc_2_Grundbeitragssatz.Controls.Add(unitCalc_Elementar_F)
        grpCalc_2_Grundbeitragssatz.Controls.Add(bsCalc_Elementar_ST)
        grpCalc_2_Grundbeitragssatz.Controls.Add(lblAnfrage_ST)
        grpCalc_2_Grundbeitragssatz.Controls.Add(lblCalcGrundbeitragssatz)
        grpCalc_2_Grundbeitragssatz.Controls.Add(lblAnfrage_LW)
        grpCalc_2_Grundbeitragssatz.Controls.Add(unitCalc_Fahrzeuganprall_F)
        grpCalc_2_Grundbeitragssatz.Controls.Add(lblAnfrage_ED)
        grpCalc_2_Grundbeitragssatz.Controls.Add(bsCalc_Fahrzeuganprall_F)
        grpCalc_2_Grundbeitragssatz.Controls.Add(lblAnfrage_F)
        grpCalc_2_Grundbeitragssatz.Controls.Add(curCalc_Min_LW)
        grpCalc_2_Grundbeitragssatz.Controls.Add(chkCalc_Opt3_Elementar)
        grpCalc_2_Grundbeitragssatz.Controls.Add(curCalc_Min_ED)
        grpCalc_2_Grundbeitragssatz.Controls.Add(unitCalc_Unruhen_F)
        grpCalc_2_Grundbeitragssatz.Controls.Add(bsCalc_Unruhen_F)
        grpCalc_2_Grundbeitragssatz.Controls.Add(chkCalc_Opt2_Fahrzeuganprall)
        grpCalc_2_Grundbeitragssatz.Controls.Add(unitCalc_GBS_ST)
        grpCalc_2_Grundbeitragssatz.Controls.Add(chkCalc_Opt1_Unruhen)
        grpCalc_2_Grundbeitragssatz.Controls.Add(chkCalc_ED)
        grpCalc_2_Grundbeitragssatz.Controls.Add(bsCalc_GBS_ST)
        grpCalc_2_Grundbeitragssatz.Controls.Add(chkCalc_F)
        grpCalc_2_Grundbeitragssatz.Controls.Add(unitCalc_GBS_LW)
        grpCalc_2_Grundbeitragssatz.Controls.Add(bsCalc_GBS_LW)
        grpCalc_2_Grundbeitragssatz.Controls.Add(unitCalc_GBS_ED)
        grpCalc_2_Grundbeitragssatz.Controls.Add(bsCalc_GBS_ED)
        grpCalc_2_Grundbeitragssatz.Controls.Add(bsCalc_GBS_F)
        grpCalc_2_Grundbeitragssatz.Controls.Add(unitCalc_GBS_F)
        grpCalc_2_Grundbeitragssatz.Controls.Add(chkCalc_ST)
        grpCalc_2_Grundbeitragssatz.Controls.Add(chkCalc_LW)
        grpCalc_2_Grundbeitragssatz.Enabled = False
        grpCalc_2_Grundbeitragssatz.Label = "Grundbeitragssätze"
        Me.grpCalc_2_Grundbeitragssatz.Location = New System.Drawing.Point(0, 204)
        Me.grpCalc_2_Grundbeitragssatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_2_Grundbeitragssatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_2_Grundbeitragssatz.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_2_Grundbeitragssatz.Name = "grpCalc_2_Grundbeitragssatz"
        Me.grpCalc_2_Grundbeitragssatz.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_2_Grundbeitragssatz.Size = New System.Drawing.Size(944, 201)
        Me.grpCalc_2_Grundbeitragssatz.TabIndex = 1
        Me.grpCalc_2_Grundbeitragssatz.UseDisabledStatePainter = False
        PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(306, 132)
        Me.PictureBox27.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox27.TabIndex = 460
        Me.PictureBox27.TabStop = False
        PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(306, 97)
        Me.PictureBox26.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox26.TabIndex = 459
        Me.PictureBox26.TabStop = False
        GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel9.Location = New System.Drawing.Point(29, 97)
        GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(260, 28)
        Me.GenLabel9.TabIndex = 35
        GenLabel9.Text = "Innere Unruhen, Streik und Aussperrung, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "böswillige Beschä" & _
            "digung "
        GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel3.Location = New System.Drawing.Point(12, 34)
        GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(149, 14)
        Me.GenLabel3.TabIndex = 0
        GenLabel3.Text = "Zu versichernde Risiken"
        PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(306, 166)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox13.TabIndex = 458
        Me.PictureBox13.TabStop = False
        GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR1.Location = New System.Drawing.Point(669, 212)
        GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR1.TabIndex = 23
        GenLabelEUR1.Text = "€"
        Me.GenLabelEUR1.Visible = False
        GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR5.Location = New System.Drawing.Point(549, 212)
        GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR5.TabIndex = 21
        GenLabelEUR5.Text = "€"
        Me.GenLabelEUR5.Visible = False
        lblCalcMindestbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        lblCalcMindestbeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        lblCalcMindestbeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        lblCalcMindestbeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        lblCalcMindestbeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalcMindestbeitrag.Location = New System.Drawing.Point(16, 212)
        lblCalcMindestbeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        lblCalcMindestbeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcMindestbeitrag.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcMindestbeitrag.Name = "lblCalcMindestbeitrag"
        Me.lblCalcMindestbeitrag.Size = New System.Drawing.Size(94, 14)
        Me.lblCalcMindestbeitrag.TabIndex = 19
        lblCalcMindestbeitrag.Text = "Mindestbeitrag"
        Me.lblCalcMindestbeitrag.Visible = False
        unitCalc_Elementar_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        unitCalc_Elementar_F.Appearance.ForeColor = System.Drawing.Color.Black
        unitCalc_Elementar_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        unitCalc_Elementar_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        unitCalc_Elementar_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Elementar_F.Location = New System.Drawing.Point(764, 166)
        unitCalc_Elementar_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        unitCalc_Elementar_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Elementar_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Elementar_F.Name = "unitCalc_Elementar_F"
    End Sub

End Class

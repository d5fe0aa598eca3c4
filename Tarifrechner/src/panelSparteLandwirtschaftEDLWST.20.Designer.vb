Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteLandwirtschaftEDLWST))
        '
        'perCalc_Rabatt1_ED
        '
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Rabatt1_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt1_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt1_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Rabatt1_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Rabatt1_ED.Properties.AutoHeight = False
        Me.perCalc_Rabatt1_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Rabatt1_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Rabatt1_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Rabatt1_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Rabatt1_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Rabatt1_ED.Properties.ReadOnly = True
        Me.perCalc_Rabatt1_ED.Round1000 = False
        Me.perCalc_Rabatt1_ED.ShowErrorMsg = True
        Me.perCalc_Rabatt1_ED.ShowZeroValue = False
        Me.perCalc_Rabatt1_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Rabatt1_ED.TabIndex = 2
        Me.perCalc_Rabatt1_ED.TabStop = False
        '
        'lblCalc_5_ED
        '
        Me.lblCalc_5_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_5_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_5_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_5_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_5_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_5_ED.Location = New System.Drawing.Point(380, 27)
        Me.lblCalc_5_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_5_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_5_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_5_ED.Name = "lblCalc_5_ED"
        Me.lblCalc_5_ED.Size = New System.Drawing.Size(17, 14)
        Me.lblCalc_5_ED.TabIndex = 1
        Me.lblCalc_5_ED.Text = "ED"
        Me.lblCalc_5_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'chkCalc_Rabatt6_ED
        '
        Me.chkCalc_Rabatt6_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt6_ED.IsError = False
        Me.chkCalc_Rabatt6_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt6_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt6_ED.Location = New System.Drawing.Point(9, 209)
        Me.chkCalc_Rabatt6_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt6_ED.Name = "chkCalc_Rabatt6_ED"
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt6_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt6_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt6_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt6_ED.Properties.Caption = "Teilweise Überwachung"
        Me.chkCalc_Rabatt6_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt6_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt6_ED.Size = New System.Drawing.Size(172, 19)
        Me.chkCalc_Rabatt6_ED.TabIndex = 16
        Me.chkCalc_Rabatt6_ED.Tag = "Save"
        '
        'chkCalc_Rabatt5_ED
        '
        Me.chkCalc_Rabatt5_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt5_ED.IsError = False
        Me.chkCalc_Rabatt5_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt5_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt5_ED.Location = New System.Drawing.Point(9, 177)
        Me.chkCalc_Rabatt5_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt5_ED.Name = "chkCalc_Rabatt5_ED"
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt5_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt5_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt5_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt5_ED.Properties.Caption = "Mehrere Überwachungsmaßnahmen"
        Me.chkCalc_Rabatt5_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt5_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt5_ED.Size = New System.Drawing.Size(250, 19)
        Me.chkCalc_Rabatt5_ED.TabIndex = 13
        Me.chkCalc_Rabatt5_ED.Tag = "Save"
        '
        'chkCalc_Rabatt4_ED
        '
        Me.chkCalc_Rabatt4_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt4_ED.IsError = False
        Me.chkCalc_Rabatt4_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt4_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt4_ED.Location = New System.Drawing.Point(9, 145)
        Me.chkCalc_Rabatt4_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt4_ED.Name = "chkCalc_Rabatt4_ED"
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt4_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt4_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt4_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt4_ED.Properties.Caption = "Meldeanlage einschl. Postmietleitung/Polizeinotruf"
        Me.chkCalc_Rabatt4_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt4_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt4_ED.Size = New System.Drawing.Size(339, 19)
        Me.chkCalc_Rabatt4_ED.TabIndex = 10
        Me.chkCalc_Rabatt4_ED.Tag = "Save"
        '
        'chkCalc_Rabatt3_ED
        '
        Me.chkCalc_Rabatt3_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt3_ED.IsError = False
        Me.chkCalc_Rabatt3_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt3_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt3_ED.Location = New System.Drawing.Point(9, 113)
        Me.chkCalc_Rabatt3_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt3_ED.Name = "chkCalc_Rabatt3_ED"
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt3_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt3_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt3_ED.Properties.Caption = "VdS Einbruchmeldeanlage - Klausel 4602"
        Me.chkCalc_Rabatt3_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt3_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt3_ED.Size = New System.Drawing.Size(280, 19)
        Me.chkCalc_Rabatt3_ED.TabIndex = 7
        Me.chkCalc_Rabatt3_ED.Tag = "Save"
        '
        'chkCalc_Rabatt2_ED
        '
        Me.chkCalc_Rabatt2_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt2_ED.IsError = False
        Me.chkCalc_Rabatt2_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt2_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt2_ED.Location = New System.Drawing.Point(9, 81)
        Me.chkCalc_Rabatt2_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt2_ED.Name = "chkCalc_Rabatt2_ED"
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt2_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt2_ED.Properties.Caption = "Innenbewachung - Klausel 4605"
        Me.chkCalc_Rabatt2_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt2_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt2_ED.Size = New System.Drawing.Size(227, 19)
        Me.chkCalc_Rabatt2_ED.TabIndex = 4
        Me.chkCalc_Rabatt2_ED.Tag = "Save"
        '
        'chkCalc_Rabatt1_ED
        '
        Me.chkCalc_Rabatt1_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt1_ED.IsError = False
        Me.chkCalc_Rabatt1_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt1_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt1_ED.Location = New System.Drawing.Point(9, 49)
        Me.chkCalc_Rabatt1_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt1_ED.Name = "chkCalc_Rabatt1_ED"
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt1_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt1_ED.Properties.Caption = "Außenbewachung - Klausel 4604"
        Me.chkCalc_Rabatt1_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt1_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt1_ED.Size = New System.Drawing.Size(229, 19)
        Me.chkCalc_Rabatt1_ED.TabIndex = 0
        Me.chkCalc_Rabatt1_ED.Tag = "Save"
        '
        'grp07_ZuschlagGefahren
        '
        Me.grp07_ZuschlagGefahren.AktivesPanel = False
        Me.grp07_ZuschlagGefahren.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp07_ZuschlagGefahren.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp07_ZuschlagGefahren.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp07_ZuschlagGefahren.Appearance.Options.UseBackColor = True
        Me.grp07_ZuschlagGefahren.Appearance.Options.UseBorderColor = True
        Me.grp07_ZuschlagGefahren.Appearance.Options.UseFont = True
        Me.grp07_ZuschlagGefahren.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp07_ZuschlagGefahren.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp07_ZuschlagGefahren.AppearanceCaption.Options.UseFont = True
        Me.grp07_ZuschlagGefahren.AppearanceCaption.Options.UseForeColor = True
        Me.grp07_ZuschlagGefahren.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.PictureBox22)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.PictureBox21)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.PictureBox19)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.PictureBox18)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.PictureBox9)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.msgCalcGefahren_Zuschlag6)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag5_F)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.msgCalcGefahren_Zuschlag5)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.msgCalcGefahren_Zuschlag2)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.msgCalcGefahren_Zuschlag3)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitCalc_ZuschlagSumme_ST)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_ZuschlagSumme_ST)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitGG_Zuschlag6_ST)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag6_ST)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitGG_Zuschlag3_ST)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag3_ST)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitGG_Zuschlag2_ST)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag2_ST)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.lblCalc_3_ST)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitCalc_ZuschlagSumme_LW)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_ZuschlagSumme_LW)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag6_LW)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag6_LW)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag3_LW)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag3_LW)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag2_LW)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag2_LW)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.LabelControl44)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitCalc_ZuschlagSumme_ED)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_ZuschlagSumme_ED)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag6_ED)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag6_ED)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag3_ED)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag3_ED)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag2_ED)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag2_ED)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.lblCalc_3_ED)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.lblGesamtzuschlag)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag5_F)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag6)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag3)
        Me.grp07_ZuschlagGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag2)
        Me.grp07_ZuschlagGefahren.Enabled = False
        Me.grp07_ZuschlagGefahren.Label = "Zuschläge für besondere Gefahrenverhältnisse (gemäß Ziffer 3.2)"
        Me.grp07_ZuschlagGefahren.Location = New System.Drawing.Point(0, 672)
        Me.grp07_ZuschlagGefahren.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp07_ZuschlagGefahren.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp07_ZuschlagGefahren.Margin = New System.Windows.Forms.Padding(5)
        Me.grp07_ZuschlagGefahren.Name = "grp07_ZuschlagGefahren"
        Me.grp07_ZuschlagGefahren.Padding = New System.Windows.Forms.Padding(5)
        Me.grp07_ZuschlagGefahren.Size = New System.Drawing.Size(944, 183)
        Me.grp07_ZuschlagGefahren.TabIndex = 16
        Me.grp07_ZuschlagGefahren.UseDisabledStatePainter = False
        Me.grp07_ZuschlagGefahren.Visible = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(204, 115)
        Me.PictureBox22.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox22.TabIndex = 468
        Me.PictureBox22.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(199, 260)
        Me.PictureBox21.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox21.TabIndex = 467
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(251, 83)
        Me.PictureBox19.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox19.TabIndex = 465
        Me.PictureBox19.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(213, 51)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox18.TabIndex = 464
        Me.PictureBox18.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(919, 25)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox9.TabIndex = 460
        Me.PictureBox9.TabStop = False
        '
        'msgCalcGefahren_Zuschlag6
        '
        Me.msgCalcGefahren_Zuschlag6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.msgCalcGefahren_Zuschlag6.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.msgCalcGefahren_Zuschlag6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgCalcGefahren_Zuschlag6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.msgCalcGefahren_Zuschlag6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.msgCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(275, 116)
        Me.msgCalcGefahren_Zuschlag6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.msgCalcGefahren_Zuschlag6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.msgCalcGefahren_Zuschlag6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.msgCalcGefahren_Zuschlag6.Name = "msgCalcGefahren_Zuschlag6"
        Me.msgCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(55, 17)
        Me.msgCalcGefahren_Zuschlag6.TabIndex = 52
        Me.msgCalcGefahren_Zuschlag6.Text = "Anfrage"
        Me.msgCalcGefahren_Zuschlag6.Visible = False
        '
        'unitCalc_Zuschlag5_F
        '
        Me.unitCalc_Zuschlag5_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag5_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag5_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag5_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Zuschlag5_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag5_F.Location = New System.Drawing.Point(404, 260)
        Me.unitCalc_Zuschlag5_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag5_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag5_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag5_F.Name = "unitCalc_Zuschlag5_F"
        Me.unitCalc_Zuschlag5_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Zuschlag5_F.TabIndex = 30
        Me.unitCalc_Zuschlag5_F.Text = "‰"
        Me.unitCalc_Zuschlag5_F.Visible = False
        '
        'msgCalcGefahren_Zuschlag5
        '
        Me.msgCalcGefahren_Zuschlag5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.msgCalcGefahren_Zuschlag5.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.msgCalcGefahren_Zuschlag5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgCalcGefahren_Zuschlag5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.msgCalcGefahren_Zuschlag5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.msgCalcGefahren_Zuschlag5.Location = New System.Drawing.Point(275, 260)
        Me.msgCalcGefahren_Zuschlag5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.msgCalcGefahren_Zuschlag5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.msgCalcGefahren_Zuschlag5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.msgCalcGefahren_Zuschlag5.Name = "msgCalcGefahren_Zuschlag5"
        Me.msgCalcGefahren_Zuschlag5.Size = New System.Drawing.Size(55, 17)
        Me.msgCalcGefahren_Zuschlag5.TabIndex = 51
        Me.msgCalcGefahren_Zuschlag5.Text = "Anfrage"
        Me.msgCalcGefahren_Zuschlag5.Visible = False
        '
        'msgCalcGefahren_Zuschlag2
        '
        Me.msgCalcGefahren_Zuschlag2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.msgCalcGefahren_Zuschlag2.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.msgCalcGefahren_Zuschlag2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgCalcGefahren_Zuschlag2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    End Sub

End Class

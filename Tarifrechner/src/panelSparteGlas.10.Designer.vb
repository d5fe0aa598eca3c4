Partial Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'chkEinschluss3
        '
        Me.chkEinschluss3.Name = "chkEinschluss3"
        Me.chkEinschluss3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkEinschluss3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss3.Properties.Appearance.Options.UseBackColor = True
        Me.chkEinschluss3.Properties.Appearance.Options.UseFont = True
        Me.chkEinschluss3.Properties.Appearance.Options.UseForeColor = True
        Me.chkEinschluss3.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss3.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss3.Properties.AutoWidth = True
        Me.chkEinschluss3.Properties.Caption = "3. Entschädigung für Umrahmungen, Mauerwerk, Schutzeinrichtungen"
        Me.chkEinschluss3.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkEinschluss3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss3.Size = New System.Drawing.Size(463, 19)
        Me.chkEinschluss3.TabIndex = 14
        Me.chkEinschluss3.Tag = "Save"
        '
        'chkEinschluss4
        '
        Me.chkEinschluss4.Fehlermeldung = Nothing
        Me.chkEinschluss4.IsError = False
        Me.chkEinschluss4.IsPflichtfeld = False
        Me.chkEinschluss4.KillCheckByDisabling = False
        Me.chkEinschluss4.Location = New System.Drawing.Point(7, 160)
        Me.chkEinschluss4.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEinschluss4.Name = "chkEinschluss4"
        Me.chkEinschluss4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkEinschluss4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss4.Properties.Appearance.Options.UseBackColor = True
        Me.chkEinschluss4.Properties.Appearance.Options.UseFont = True
        Me.chkEinschluss4.Properties.Appearance.Options.UseForeColor = True
        Me.chkEinschluss4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss4.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss4.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss4.Properties.AutoWidth = True
        Me.chkEinschluss4.Properties.Caption = "4. Entschädigung für Waren und Dekorationsmittel"
        Me.chkEinschluss4.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkEinschluss4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss4.Size = New System.Drawing.Size(342, 19)
        Me.chkEinschluss4.TabIndex = 19
        Me.chkEinschluss4.Tag = "Save"
        '
        'chkEinschluss5
        '
        Me.chkEinschluss5.Fehlermeldung = Nothing
        Me.chkEinschluss5.IsError = False
        Me.chkEinschluss5.IsPflichtfeld = False
        Me.chkEinschluss5.KillCheckByDisabling = False
        Me.chkEinschluss5.Location = New System.Drawing.Point(7, 192)
        Me.chkEinschluss5.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEinschluss5.Name = "chkEinschluss5"
        Me.chkEinschluss5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkEinschluss5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss5.Properties.Appearance.Options.UseBackColor = True
        Me.chkEinschluss5.Properties.Appearance.Options.UseFont = True
        Me.chkEinschluss5.Properties.Appearance.Options.UseForeColor = True
        Me.chkEinschluss5.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss5.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss5.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss5.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss5.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss5.Properties.AutoWidth = True
        Me.chkEinschluss5.Properties.Caption = "5. Entschädigung für künstlerisch bearbeitete Glasscheiben, -spiegel, -platten"
        Me.chkEinschluss5.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkEinschluss5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss5.Size = New System.Drawing.Size(513, 19)
        Me.chkEinschluss5.TabIndex = 24
        Me.chkEinschluss5.Tag = "Save"
        '
        'chkEinschluss6
        '
        Me.chkEinschluss6.Fehlermeldung = Nothing
        Me.chkEinschluss6.IsError = False
        Me.chkEinschluss6.IsPflichtfeld = False
        Me.chkEinschluss6.KillCheckByDisabling = False
        Me.chkEinschluss6.Location = New System.Drawing.Point(7, 225)
        Me.chkEinschluss6.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEinschluss6.Name = "chkEinschluss6"
        Me.chkEinschluss6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkEinschluss6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss6.Properties.Appearance.Options.UseBackColor = True
        Me.chkEinschluss6.Properties.Appearance.Options.UseFont = True
        Me.chkEinschluss6.Properties.Appearance.Options.UseForeColor = True
        Me.chkEinschluss6.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss6.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss6.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss6.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss6.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss6.Properties.AutoWidth = True
        Me.chkEinschluss6.Properties.Caption = "6. Entschädigung für Aquarien"
        Me.chkEinschluss6.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkEinschluss6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss6.Size = New System.Drawing.Size(213, 19)
        Me.chkEinschluss6.TabIndex = 29
        Me.chkEinschluss6.Tag = "Save"
        '
        'chkEinschluss7
        '
        Me.chkEinschluss7.Fehlermeldung = Nothing
        Me.chkEinschluss7.IsError = False
        Me.chkEinschluss7.IsPflichtfeld = False
        Me.chkEinschluss7.KillCheckByDisabling = False
        Me.chkEinschluss7.Location = New System.Drawing.Point(7, 256)
        Me.chkEinschluss7.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEinschluss7.Name = "chkEinschluss7"
        Me.chkEinschluss7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkEinschluss7.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss7.Properties.Appearance.Options.UseBackColor = True
        Me.chkEinschluss7.Properties.Appearance.Options.UseFont = True
        Me.chkEinschluss7.Properties.Appearance.Options.UseForeColor = True
        Me.chkEinschluss7.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss7.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss7.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss7.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss7.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss7.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss7.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss7.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss7.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss7.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss7.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss7.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss7.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss7.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss7.Properties.AutoWidth = True
        Me.chkEinschluss7.Properties.Caption = "7. Entschädigung für Schriftscheiben von Fotosatzgeräten"
        Me.chkEinschluss7.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkEinschluss7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss7.Size = New System.Drawing.Size(388, 19)
        Me.chkEinschluss7.TabIndex = 34
        Me.chkEinschluss7.Tag = "Save"
        '
        'chkEinschluss8
        '
        Me.chkEinschluss8.Fehlermeldung = Nothing
        Me.chkEinschluss8.IsError = False
        Me.chkEinschluss8.IsPflichtfeld = False
        Me.chkEinschluss8.KillCheckByDisabling = False
        Me.chkEinschluss8.Location = New System.Drawing.Point(7, 288)
        Me.chkEinschluss8.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEinschluss8.Name = "chkEinschluss8"
        Me.chkEinschluss8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkEinschluss8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss8.Properties.Appearance.Options.UseBackColor = True
        Me.chkEinschluss8.Properties.Appearance.Options.UseFont = True
        Me.chkEinschluss8.Properties.Appearance.Options.UseForeColor = True
        Me.chkEinschluss8.Properties.Appearance.Options.UseTextOptions = True
        Me.chkEinschluss8.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkEinschluss8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkEinschluss8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkEinschluss8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss8.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkEinschluss8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkEinschluss8.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkEinschluss8.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkEinschluss8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkEinschluss8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkEinschluss8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkEinschluss8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkEinschluss8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkEinschluss8.Properties.Caption = ""
        Me.chkEinschluss8.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkEinschluss8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEinschluss8.Size = New System.Drawing.Size(550, 19)
        Me.chkEinschluss8.TabIndex = 39
        Me.chkEinschluss8.Tag = "Save"
        '
        'lblEinschluss1_8
        '
        Me.lblEinschluss1_8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblEinschluss1_8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEinschluss1_8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEinschluss1_8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEinschluss1_8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEinschluss1_8.Location = New System.Drawing.Point(9, 37)
        Me.lblEinschluss1_8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblEinschluss1_8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEinschluss1_8.Margin = New System.Windows.Forms.Padding(4)
        Me.lblEinschluss1_8.Name = "lblEinschluss1_8"
        Me.lblEinschluss1_8.Size = New System.Drawing.Size(410, 16)
        Me.lblEinschluss1_8.TabIndex = 0
        Me.lblEinschluss1_8.Text = "Entschädigungsgrenze Nr. 1 bis 8 insgesamt in einer Position 5.000 EUR"
        '
        'lblGlasEinschlussBS2
        '
        Me.lblGlasEinschlussBS2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasEinschlussBS2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasEinschlussBS2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasEinschlussBS2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGlasEinschlussBS2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasEinschlussBS2.Location = New System.Drawing.Point(690, 37)
        Me.lblGlasEinschlussBS2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasEinschlussBS2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasEinschlussBS2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasEinschlussBS2.Name = "lblGlasEinschlussBS2"
        Me.lblGlasEinschlussBS2.Size = New System.Drawing.Size(79, 14)
        Me.lblGlasEinschlussBS2.TabIndex = 4
        Me.lblGlasEinschlussBS2.Text = "Beitragssatz"
        '
        'lblGlasEinschlussBeitrag2
        '
        Me.lblGlasEinschlussBeitrag2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasEinschlussBeitrag2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasEinschlussBeitrag2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasEinschlussBeitrag2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGlasEinschlussBeitrag2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasEinschlussBeitrag2.Location = New System.Drawing.Point(815, 37)
        Me.lblGlasEinschlussBeitrag2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasEinschlussBeitrag2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasEinschlussBeitrag2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasEinschlussBeitrag2.Name = "lblGlasEinschlussBeitrag2"
        Me.lblGlasEinschlussBeitrag2.Size = New System.Drawing.Size(45, 14)
        Me.lblGlasEinschlussBeitrag2.TabIndex = 7
        Me.lblGlasEinschlussBeitrag2.Text = "Beitrag"
        '
        'lblEinschlussWerbeanlagen
        '
        Me.lblEinschlussWerbeanlagen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblEinschlussWerbeanlagen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEinschlussWerbeanlagen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEinschlussWerbeanlagen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEinschlussWerbeanlagen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEinschlussWerbeanlagen.Location = New System.Drawing.Point(690, 37)
        Me.lblEinschlussWerbeanlagen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblEinschlussWerbeanlagen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEinschlussWerbeanlagen.Margin = New System.Windows.Forms.Padding(4)
        Me.lblEinschlussWerbeanlagen.Name = "lblEinschlussWerbeanlagen"
        Me.lblEinschlussWerbeanlagen.Size = New System.Drawing.Size(79, 14)
        Me.lblEinschlussWerbeanlagen.TabIndex = 5
        Me.lblEinschlussWerbeanlagen.Text = "Beitragssatz"
        '
        'lblEinschlussWerbeanlagenBeitrag
        '
        Me.lblEinschlussWerbeanlagenBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblEinschlussWerbeanlagenBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEinschlussWerbeanlagenBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEinschlussWerbeanlagenBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEinschlussWerbeanlagenBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEinschlussWerbeanlagenBeitrag.Location = New System.Drawing.Point(815, 37)
        Me.lblEinschlussWerbeanlagenBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblEinschlussWerbeanlagenBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEinschlussWerbeanlagenBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblEinschlussWerbeanlagenBeitrag.Name = "lblEinschlussWerbeanlagenBeitrag"
        Me.lblEinschlussWerbeanlagenBeitrag.Size = New System.Drawing.Size(45, 14)
        Me.lblEinschlussWerbeanlagenBeitrag.TabIndex = 8
        Me.lblEinschlussWerbeanlagenBeitrag.Text = "Beitrag"
        '
        'lblErhoehungWerbeanlagen
        '
        Me.lblErhoehungWerbeanlagen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblErhoehungWerbeanlagen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblErhoehungWerbeanlagen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblErhoehungWerbeanlagen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblErhoehungWerbeanlagen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblErhoehungWerbeanlagen.Location = New System.Drawing.Point(565, 37)
        Me.lblErhoehungWerbeanlagen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblErhoehungWerbeanlagen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblErhoehungWerbeanlagen.Margin = New System.Windows.Forms.Padding(4)
        Me.lblErhoehungWerbeanlagen.Name = "lblErhoehungWerbeanlagen"
        Me.lblErhoehungWerbeanlagen.Size = New System.Drawing.Size(123, 16)
        Me.lblErhoehungWerbeanlagen.TabIndex = 3
        Me.lblErhoehungWerbeanlagen.Text = "VSe"
        '
        'unitGlasSonderkosten
        '
        Me.unitGlasSonderkosten.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitGlasSonderkosten.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitGlasSonderkosten.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitGlasSonderkosten.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitGlasSonderkosten.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitGlasSonderkosten.Location = New System.Drawing.Point(774, 131)
        Me.unitGlasSonderkosten.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitGlasSonderkosten.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitGlasSonderkosten.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitGlasSonderkosten.Name = "unitGlasSonderkosten"
        Me.unitGlasSonderkosten.Size = New System.Drawing.Size(13, 14)
        Me.unitGlasSonderkosten.TabIndex = 16
        Me.unitGlasSonderkosten.Text = "%"
        '
        'curGlasSonderkostenBeitrag
        '
        Me.curGlasSonderkostenBeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSonderkostenBeitrag.EditValue = ""
        Me.curGlasSonderkostenBeitrag.Fehlermeldung = Nothing
        Me.curGlasSonderkostenBeitrag.HideValueByDisabling = False
        Me.curGlasSonderkostenBeitrag.IsError = False
        Me.curGlasSonderkostenBeitrag.IsPflichtfeld = False
        Me.curGlasSonderkostenBeitrag.IsReadOnly = True
        Me.curGlasSonderkostenBeitrag.KillValueByDisabling = True
        Me.curGlasSonderkostenBeitrag.Location = New System.Drawing.Point(815, 126)
        Me.curGlasSonderkostenBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.curGlasSonderkostenBeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curGlasSonderkostenBeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSonderkostenBeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGlasSonderkostenBeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curGlasSonderkostenBeitrag.Name = "curGlasSonderkostenBeitrag"
        Me.curGlasSonderkostenBeitrag.NullByDisabled = True
        Me.curGlasSonderkostenBeitrag.NumericFormat = "n2"
        Me.curGlasSonderkostenBeitrag.Precision = 2
        Me.curGlasSonderkostenBeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.Options.UseFont = True
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSonderkostenBeitrag.Properties.AutoHeight = False
        Me.curGlasSonderkostenBeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curGlasSonderkostenBeitrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curGlasSonderkostenBeitrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGlasSonderkostenBeitrag.Properties.EditFormat.FormatString = "c2"
        Me.curGlasSonderkostenBeitrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGlasSonderkostenBeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGlasSonderkostenBeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGlasSonderkostenBeitrag.Properties.ReadOnly = True
        Me.curGlasSonderkostenBeitrag.Round1000 = False
        Me.curGlasSonderkostenBeitrag.ShowErrorMsg = True
        Me.curGlasSonderkostenBeitrag.ShowZeroValue = False
        Me.curGlasSonderkostenBeitrag.Size = New System.Drawing.Size(90, 25)
        Me.curGlasSonderkostenBeitrag.TabIndex = 18
        Me.curGlasSonderkostenBeitrag.TabStop = False
        '
        'curGlasSonderkostenErhoehung
        '
        Me.curGlasSonderkostenErhoehung.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSonderkostenErhoehung.EditValue = ""
        Me.curGlasSonderkostenErhoehung.Enabled = False
        Me.curGlasSonderkostenErhoehung.Fehlermeldung = Nothing
        Me.curGlasSonderkostenErhoehung.HideValueByDisabling = True
        Me.curGlasSonderkostenErhoehung.IsError = False
        Me.curGlasSonderkostenErhoehung.IsPflichtfeld = False
        Me.curGlasSonderkostenErhoehung.IsReadOnly = False
        Me.curGlasSonderkostenErhoehung.KillValueByDisabling = False
        Me.curGlasSonderkostenErhoehung.Location = New System.Drawing.Point(565, 126)
        Me.curGlasSonderkostenErhoehung.Margin = New System.Windows.Forms.Padding(4)
        Me.curGlasSonderkostenErhoehung.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curGlasSonderkostenErhoehung.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSonderkostenErhoehung.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGlasSonderkostenErhoehung.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curGlasSonderkostenErhoehung.Name = "curGlasSonderkostenErhoehung"
        Me.curGlasSonderkostenErhoehung.NullByDisabled = True
        Me.curGlasSonderkostenErhoehung.NumericFormat = "n0"
        Me.curGlasSonderkostenErhoehung.Precision = 0
        Me.curGlasSonderkostenErhoehung.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.Options.UseFont = True
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.Options.UseForeColor = True
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.Options.UseTextOptions = True
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    End Sub

End Class

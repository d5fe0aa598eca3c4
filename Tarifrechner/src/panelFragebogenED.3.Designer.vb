Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblFB_FrageB13
        '
        Me.lblFB_FrageB13.Location = New System.Drawing.Point(12, 1141)
        Me.lblFB_FrageB13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB13.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB13.Name = "lblFB_FrageB13"
        Me.lblFB_FrageB13.Size = New System.Drawing.Size(427, 28)
        Me.lblFB_FrageB13.TabIndex = 65
        Me.lblFB_FrageB13.Text = "13. Sind Fenster und Balkontüren vorhanden, die über Feuerleitern, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      Vordächer, Anbauten oder dgl. erreicht werden können?"
        '
        'txtFB_FrageB12_3
        '
        Me.txtFB_FrageB12_3.Fehlermeldung = Nothing
        Me.txtFB_FrageB12_3.HideValueByDisabling = True
        Me.txtFB_FrageB12_3.IsError = False
        Me.txtFB_FrageB12_3.IsPflichtfeld = False
        Me.txtFB_FrageB12_3.IsReadOnly = False
        Me.txtFB_FrageB12_3.KillValueByDisabling = False
        Me.txtFB_FrageB12_3.Location = New System.Drawing.Point(467, 1105)
        Me.txtFB_FrageB12_3.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageB12_3.Name = "txtFB_FrageB12_3"
        Me.txtFB_FrageB12_3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_3.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageB12_3.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageB12_3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB12_3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB12_3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageB12_3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageB12_3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageB12_3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB12_3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_3.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageB12_3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageB12_3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB12_3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageB12_3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageB12_3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageB12_3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageB12_3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB12_3.Properties.AutoHeight = False
        Me.txtFB_FrageB12_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB12_3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageB12_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageB12_3.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageB12_3.TabIndex = 64
        '
        'lblFB_FrageB12_3
        '
        Me.lblFB_FrageB12_3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB12_3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB12_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB12_3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageB12_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB12_3.Location = New System.Drawing.Point(36, 1109)
        Me.lblFB_FrageB12_3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB12_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB12_3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB12_3.Name = "lblFB_FrageB12_3"
        Me.lblFB_FrageB12_3.Size = New System.Drawing.Size(43, 14)
        Me.lblFB_FrageB12_3.TabIndex = 63
        Me.lblFB_FrageB12_3.Text = "seitlich"
        '
        'txtFB_FrageB12_2
        '
        Me.txtFB_FrageB12_2.Fehlermeldung = Nothing
        Me.txtFB_FrageB12_2.HideValueByDisabling = True
        Me.txtFB_FrageB12_2.IsError = False
        Me.txtFB_FrageB12_2.IsPflichtfeld = False
        Me.txtFB_FrageB12_2.IsReadOnly = False
        Me.txtFB_FrageB12_2.KillValueByDisabling = False
        Me.txtFB_FrageB12_2.Location = New System.Drawing.Point(467, 1073)
        Me.txtFB_FrageB12_2.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageB12_2.Name = "txtFB_FrageB12_2"
        Me.txtFB_FrageB12_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_2.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageB12_2.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageB12_2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB12_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB12_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageB12_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageB12_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageB12_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB12_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageB12_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageB12_2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB12_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageB12_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageB12_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageB12_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageB12_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB12_2.Properties.AutoHeight = False
        Me.txtFB_FrageB12_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB12_2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageB12_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageB12_2.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageB12_2.TabIndex = 62
        '
        'lblFB_FrageB12_2
        '
        Me.lblFB_FrageB12_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB12_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB12_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB12_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageB12_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB12_2.Location = New System.Drawing.Point(36, 1077)
        Me.lblFB_FrageB12_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB12_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB12_2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB12_2.Name = "lblFB_FrageB12_2"
        Me.lblFB_FrageB12_2.Size = New System.Drawing.Size(61, 14)
        Me.lblFB_FrageB12_2.TabIndex = 61
        Me.lblFB_FrageB12_2.Text = "unterhalb"
        '
        'txtFB_FrageB12_1
        '
        Me.txtFB_FrageB12_1.Fehlermeldung = Nothing
        Me.txtFB_FrageB12_1.HideValueByDisabling = True
        Me.txtFB_FrageB12_1.IsError = False
        Me.txtFB_FrageB12_1.IsPflichtfeld = False
        Me.txtFB_FrageB12_1.IsReadOnly = False
        Me.txtFB_FrageB12_1.KillValueByDisabling = False
        Me.txtFB_FrageB12_1.Location = New System.Drawing.Point(467, 1041)
        Me.txtFB_FrageB12_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageB12_1.Name = "txtFB_FrageB12_1"
        Me.txtFB_FrageB12_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageB12_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageB12_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB12_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB12_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageB12_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageB12_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageB12_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB12_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageB12_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageB12_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB12_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB12_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB12_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageB12_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageB12_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageB12_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageB12_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB12_1.Properties.AutoHeight = False
        Me.txtFB_FrageB12_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB12_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageB12_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageB12_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageB12_1.TabIndex = 60
        '
        'lblFB_FrageB12_1
        '
        Me.lblFB_FrageB12_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB12_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB12_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB12_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageB12_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB12_1.Location = New System.Drawing.Point(36, 1045)
        Me.lblFB_FrageB12_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB12_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB12_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB12_1.Name = "lblFB_FrageB12_1"
        Me.lblFB_FrageB12_1.Size = New System.Drawing.Size(56, 14)
        Me.lblFB_FrageB12_1.TabIndex = 59
        Me.lblFB_FrageB12_1.Text = "oberhalb"
        '
        'lblFB_FrageB12
        '
        Me.lblFB_FrageB12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageB12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB12.Location = New System.Drawing.Point(12, 1005)
        Me.lblFB_FrageB12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB12.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.lblFB_FrageB12.Name = "lblFB_FrageB12"
        Me.lblFB_FrageB12.Size = New System.Drawing.Size(388, 28)
        Me.lblFB_FrageB12.TabIndex = 58
        Me.lblFB_FrageB12.Text = "12. Benutzungsweise der an die Versicherungsräumlichkeiten " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      angrenzenden Räume"
        '
        'txtFB_FrageB11_1
        '
        Me.txtFB_FrageB11_1.EditValue = ""
        Me.txtFB_FrageB11_1.Enabled = False
        Me.txtFB_FrageB11_1.Fehlermeldung = Nothing
        Me.txtFB_FrageB11_1.HideValueByDisabling = True
        Me.txtFB_FrageB11_1.IsError = False
        Me.txtFB_FrageB11_1.IsPflichtfeld = False
        Me.txtFB_FrageB11_1.IsReadOnly = False
        Me.txtFB_FrageB11_1.KillValueByDisabling = False
        Me.txtFB_FrageB11_1.Location = New System.Drawing.Point(467, 973)
        Me.txtFB_FrageB11_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageB11_1.Name = "txtFB_FrageB11_1"
        Me.txtFB_FrageB11_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB11_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB11_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageB11_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageB11_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB11_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB11_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB11_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB11_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageB11_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageB11_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageB11_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB11_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB11_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB11_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageB11_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageB11_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB11_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB11_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB11_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageB11_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageB11_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageB11_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageB11_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB11_1.Properties.AutoHeight = False
        Me.txtFB_FrageB11_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB11_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageB11_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageB11_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageB11_1.TabIndex = 57
        '
        'lblFB_FrageB11_1
        '
        Me.lblFB_FrageB11_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB11_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB11_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB11_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageB11_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB11_1.Location = New System.Drawing.Point(36, 977)
        Me.lblFB_FrageB11_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB11_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB11_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB11_1.Name = "lblFB_FrageB11_1"
        Me.lblFB_FrageB11_1.Size = New System.Drawing.Size(112, 14)
        Me.lblFB_FrageB11_1.TabIndex = 56
        Me.lblFB_FrageB11_1.Text = "Wenn ja, welche?"
        '
        'optFB_FrageB11
        '
        Me.optFB_FrageB11.Location = New System.Drawing.Point(467, 941)
        Me.optFB_FrageB11.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageB11.Name = "optFB_FrageB11"
        Me.optFB_FrageB11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageB11.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB11.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageB11.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageB11.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageB11.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageB11.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageB11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageB11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageB11.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB11.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB11.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB11.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageB11.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageB11.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageB11.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB11.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB11.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB11.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageB11.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageB11.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageB11.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageB11.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageB11.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageB11.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageB11.TabIndex = 55
        '
        'lblFB_FrageB11
        '
        Me.lblFB_FrageB11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageB11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB11.Location = New System.Drawing.Point(12, 943)
        Me.lblFB_FrageB11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB11.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB11.Name = "lblFB_FrageB11"
        Me.lblFB_FrageB11.Size = New System.Drawing.Size(283, 14)
        Me.lblFB_FrageB11.TabIndex = 54
        Me.lblFB_FrageB11.Text = "11. Sind zusätzliche Sicherungen vereinbart?"
        '
        'txtFB_FrageB10_1
        '
        Me.txtFB_FrageB10_1.Enabled = False
        Me.txtFB_FrageB10_1.Fehlermeldung = Nothing
        Me.txtFB_FrageB10_1.HideValueByDisabling = True
        Me.txtFB_FrageB10_1.IsError = False
        Me.txtFB_FrageB10_1.IsPflichtfeld = False
        Me.txtFB_FrageB10_1.IsReadOnly = False
        Me.txtFB_FrageB10_1.KillValueByDisabling = False
        Me.txtFB_FrageB10_1.Location = New System.Drawing.Point(467, 910)
        Me.txtFB_FrageB10_1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_FrageB10_1.Name = "txtFB_FrageB10_1"
        Me.txtFB_FrageB10_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB10_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB10_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageB10_1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageB10_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB10_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB10_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB10_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB10_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageB10_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageB10_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageB10_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB10_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB10_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB10_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageB10_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageB10_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB10_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB10_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB10_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageB10_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageB10_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageB10_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageB10_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB10_1.Properties.AutoHeight = False
        Me.txtFB_FrageB10_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB10_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageB10_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_FrageB10_1.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_FrageB10_1.TabIndex = 53
        '
        'lblFB_FrageB10_1
        '
        Me.lblFB_FrageB10_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB10_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB10_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB10_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageB10_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB10_1.Location = New System.Drawing.Point(36, 911)
        Me.lblFB_FrageB10_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB10_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB10_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB10_1.Name = "lblFB_FrageB10_1"
        Me.lblFB_FrageB10_1.Size = New System.Drawing.Size(112, 14)
        Me.lblFB_FrageB10_1.TabIndex = 52
        Me.lblFB_FrageB10_1.Text = "Wenn ja, welche?"
        '
        'optFB_FrageB10
        '
        Me.optFB_FrageB10.Location = New System.Drawing.Point(467, 875)
        Me.optFB_FrageB10.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_FrageB10.Name = "optFB_FrageB10"
        Me.optFB_FrageB10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_FrageB10.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB10.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_FrageB10.Properties.Appearance.Options.UseFont = True
        Me.optFB_FrageB10.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_FrageB10.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_FrageB10.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_FrageB10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_FrageB10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_FrageB10.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB10.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB10.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB10.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_FrageB10.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_FrageB10.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_FrageB10.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB10.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_FrageB10.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_FrageB10.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_FrageB10.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_FrageB10.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_FrageB10.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_FrageB10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_FrageB10.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_FrageB10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_FrageB10.Size = New System.Drawing.Size(100, 25)
        Me.optFB_FrageB10.TabIndex = 51
        '
        'lblFB_FrageB10
        '
        Me.lblFB_FrageB10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_FrageB10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_FrageB10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_FrageB10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_FrageB10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_FrageB10.Location = New System.Drawing.Point(12, 879)
        Me.lblFB_FrageB10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_FrageB10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_FrageB10.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_FrageB10.Name = "lblFB_FrageB10"
        Me.lblFB_FrageB10.Size = New System.Drawing.Size(270, 14)
        Me.lblFB_FrageB10.TabIndex = 50
        Me.lblFB_FrageB10.Text = "10. Sind sonstige Sicherungen vorhanden?"
        '
        'txtFB_FrageB9
        '
        Me.txtFB_FrageB9.Fehlermeldung = Nothing
        Me.txtFB_FrageB9.HideValueByDisabling = True
        Me.txtFB_FrageB9.IsError = False
        Me.txtFB_FrageB9.IsPflichtfeld = False
        Me.txtFB_FrageB9.IsReadOnly = False
        Me.txtFB_FrageB9.KillValueByDisabling = False
        Me.txtFB_FrageB9.Location = New System.Drawing.Point(467, 843)
        Me.txtFB_FrageB9.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.txtFB_FrageB9.Name = "txtFB_FrageB9"
        Me.txtFB_FrageB9.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB9.Properties.Appearance.Options.UseFont = True
        Me.txtFB_FrageB9.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_FrageB9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_FrageB9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_FrageB9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_FrageB9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_FrageB9.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB9.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_FrageB9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_FrageB9.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_FrageB9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_FrageB9.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_FrageB9.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_FrageB9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_FrageB9.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_FrageB9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_FrageB9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_FrageB9.Properties.AutoHeight = False
        Me.txtFB_FrageB9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_FrageB9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_FrageB9.Properties.LookAndFeel.UseDefaultLookAndFeel = False

    End Sub
End Class

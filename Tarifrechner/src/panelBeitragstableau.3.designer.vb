Partial Class panelBeitragstableau
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'GenLabelEUR24
        '
        Me.GenLabelEUR24.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR24.Location = New System.Drawing.Point(503, 482)
        Me.GenLabelEUR24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR24.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR24.Name = "GenLabelEUR24"
        Me.GenLabelEUR24.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR24.TabIndex = 132
        Me.GenLabelEUR24.Text = "€"
        '
        'GenLabelEUR25
        '
        Me.GenLabelEUR25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR25.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR25.Location = New System.Drawing.Point(503, 450)
        Me.GenLabelEUR25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR25.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR25.Name = "GenLabelEUR25"
        Me.GenLabelEUR25.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR25.TabIndex = 131
        Me.GenLabelEUR25.Text = "€"
        '
        'GenLabelEUR26
        '
        Me.GenLabelEUR26.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR26.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR26.Location = New System.Drawing.Point(503, 418)
        Me.GenLabelEUR26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR26.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR26.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR26.Name = "GenLabelEUR26"
        Me.GenLabelEUR26.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR26.TabIndex = 130
        Me.GenLabelEUR26.Text = "€"
        '
        'GenLabelEUR27
        '
        Me.GenLabelEUR27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR27.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR27.Location = New System.Drawing.Point(503, 366)
        Me.GenLabelEUR27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR27.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR27.Name = "GenLabelEUR27"
        Me.GenLabelEUR27.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR27.TabIndex = 129
        Me.GenLabelEUR27.Text = "€"
        '
        'GenLabelEUR28
        '
        Me.GenLabelEUR28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR28.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR28.Location = New System.Drawing.Point(503, 335)
        Me.GenLabelEUR28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR28.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR28.Name = "GenLabelEUR28"
        Me.GenLabelEUR28.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR28.TabIndex = 128
        Me.GenLabelEUR28.Text = "€"
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR29.Location = New System.Drawing.Point(503, 302)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR29.TabIndex = 127
        Me.GenLabelEUR29.Text = "€"
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR30.Location = New System.Drawing.Point(503, 270)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR30.TabIndex = 126
        Me.GenLabelEUR30.Text = "€"
        '
        'GenLabelEUR31
        '
        Me.GenLabelEUR31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR31.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR31.Location = New System.Drawing.Point(503, 238)
        Me.GenLabelEUR31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR31.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR31.Name = "GenLabelEUR31"
        Me.GenLabelEUR31.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR31.TabIndex = 125
        Me.GenLabelEUR31.Text = "€"
        '
        'GenLabelEUR32
        '
        Me.GenLabelEUR32.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR32.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR32.Location = New System.Drawing.Point(503, 206)
        Me.GenLabelEUR32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR32.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR32.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR32.Name = "GenLabelEUR32"
        Me.GenLabelEUR32.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR32.TabIndex = 124
        Me.GenLabelEUR32.Text = "€"
        '
        'GenLabelEUR33
        '
        Me.GenLabelEUR33.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR33.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR33.Location = New System.Drawing.Point(503, 174)
        Me.GenLabelEUR33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR33.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR33.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR33.Name = "GenLabelEUR33"
        Me.GenLabelEUR33.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR33.TabIndex = 123
        Me.GenLabelEUR33.Text = "€"
        '
        'GenLabelEUR34
        '
        Me.GenLabelEUR34.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR34.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR34.Location = New System.Drawing.Point(503, 110)
        Me.GenLabelEUR34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR34.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR34.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR34.Name = "GenLabelEUR34"
        Me.GenLabelEUR34.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR34.TabIndex = 122
        Me.GenLabelEUR34.Text = "€"
        '
        'GenLabelEUR35
        '
        Me.GenLabelEUR35.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR35.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR35.Location = New System.Drawing.Point(503, 78)
        Me.GenLabelEUR35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR35.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR35.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR35.Name = "GenLabelEUR35"
        Me.GenLabelEUR35.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR35.TabIndex = 121
        Me.GenLabelEUR35.Text = "€"
        '
        'GenLabelEUR12
        '
        Me.GenLabelEUR12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR12.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR12.Location = New System.Drawing.Point(397, 482)
        Me.GenLabelEUR12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR12.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR12.Name = "GenLabelEUR12"
        Me.GenLabelEUR12.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR12.TabIndex = 120
        Me.GenLabelEUR12.Text = "€"
        '
        'GenLabelEUR13
        '
        Me.GenLabelEUR13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR13.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR13.Location = New System.Drawing.Point(397, 450)
        Me.GenLabelEUR13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR13.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR13.Name = "GenLabelEUR13"
        Me.GenLabelEUR13.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR13.TabIndex = 119
        Me.GenLabelEUR13.Text = "€"
        '
        'GenLabelEUR14
        '
        Me.GenLabelEUR14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR14.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR14.Location = New System.Drawing.Point(397, 418)
        Me.GenLabelEUR14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR14.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR14.Name = "GenLabelEUR14"
        Me.GenLabelEUR14.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR14.TabIndex = 118
        Me.GenLabelEUR14.Text = "€"
        '
        'GenLabelEUR15
        '
        Me.GenLabelEUR15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR15.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR15.Location = New System.Drawing.Point(397, 366)
        Me.GenLabelEUR15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR15.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR15.Name = "GenLabelEUR15"
        Me.GenLabelEUR15.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR15.TabIndex = 117
        Me.GenLabelEUR15.Text = "€"
        '
        'GenLabelEUR16
        '
        Me.GenLabelEUR16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR16.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR16.Location = New System.Drawing.Point(397, 335)
        Me.GenLabelEUR16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR16.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR16.Name = "GenLabelEUR16"
        Me.GenLabelEUR16.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR16.TabIndex = 116
        Me.GenLabelEUR16.Text = "€"
        '
        'GenLabelEUR17
        '
        Me.GenLabelEUR17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR17.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR17.Location = New System.Drawing.Point(397, 302)
        Me.GenLabelEUR17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR17.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR17.Name = "GenLabelEUR17"
        Me.GenLabelEUR17.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR17.TabIndex = 115
        Me.GenLabelEUR17.Text = "€"
        '
        'GenLabelEUR18
        '
        Me.GenLabelEUR18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR18.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR18.Location = New System.Drawing.Point(397, 270)
        Me.GenLabelEUR18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR18.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR18.Name = "GenLabelEUR18"
        Me.GenLabelEUR18.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR18.TabIndex = 114
        Me.GenLabelEUR18.Text = "€"
        '
        'GenLabelEUR19
        '
        Me.GenLabelEUR19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR19.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR19.Location = New System.Drawing.Point(397, 238)
        Me.GenLabelEUR19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR19.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR19.Name = "GenLabelEUR19"
        Me.GenLabelEUR19.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR19.TabIndex = 113
        Me.GenLabelEUR19.Text = "€"
        '
        'GenLabelEUR20
        '
        Me.GenLabelEUR20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR20.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR20.Location = New System.Drawing.Point(397, 206)
        Me.GenLabelEUR20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR20.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR20.Name = "GenLabelEUR20"
        Me.GenLabelEUR20.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR20.TabIndex = 112
        Me.GenLabelEUR20.Text = "€"
        '
        'GenLabelEUR21
        '
        Me.GenLabelEUR21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR21.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR21.Location = New System.Drawing.Point(397, 174)
        Me.GenLabelEUR21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR21.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR21.Name = "GenLabelEUR21"
        Me.GenLabelEUR21.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR21.TabIndex = 111
        Me.GenLabelEUR21.Text = "€"
        '
        'GenLabelEUR22
        '
        Me.GenLabelEUR22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR22.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR22.Location = New System.Drawing.Point(397, 110)
        Me.GenLabelEUR22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR22.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR22.Name = "GenLabelEUR22"
        Me.GenLabelEUR22.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR22.TabIndex = 110
        Me.GenLabelEUR22.Text = "€"
        '
        'GenLabelEUR23
        '
        Me.GenLabelEUR23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR23.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR23.Location = New System.Drawing.Point(397, 78)
        Me.GenLabelEUR23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR23.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR23.Name = "GenLabelEUR23"
        Me.GenLabelEUR23.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR23.TabIndex = 109
        Me.GenLabelEUR23.Text = "€"
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR11.Location = New System.Drawing.Point(291, 482)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR11.TabIndex = 108
        Me.GenLabelEUR11.Text = "€"
        '
        'GenLabelEUR10
        '
        Me.GenLabelEUR10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR10.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR10.Location = New System.Drawing.Point(291, 450)
        Me.GenLabelEUR10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR10.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR10.Name = "GenLabelEUR10"
        Me.GenLabelEUR10.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR10.TabIndex = 107
        Me.GenLabelEUR10.Text = "€"
        '
        'GenLabelEUR9
        '
        Me.GenLabelEUR9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR9.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR9.Location = New System.Drawing.Point(291, 418)
        Me.GenLabelEUR9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR9.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR9.Name = "GenLabelEUR9"
        Me.GenLabelEUR9.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR9.TabIndex = 106
        Me.GenLabelEUR9.Text = "€"
        '
        'GenLabelEUR8
        '
        Me.GenLabelEUR8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR8.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR8.Location = New System.Drawing.Point(291, 366)
        Me.GenLabelEUR8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR8.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR8.Name = "GenLabelEUR8"
        Me.GenLabelEUR8.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR8.TabIndex = 105
        Me.GenLabelEUR8.Text = "€"
        '
        'GenLabelEUR7
        '
        Me.GenLabelEUR7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR7.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR7.Location = New System.Drawing.Point(291, 335)
        Me.GenLabelEUR7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR7.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR7.Name = "GenLabelEUR7"
        Me.GenLabelEUR7.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR7.TabIndex = 104
        Me.GenLabelEUR7.Text = "€"
        '
        'GenLabelEUR6
        '
        Me.GenLabelEUR6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR6.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR6.Location = New System.Drawing.Point(291, 302)
        Me.GenLabelEUR6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR6.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR6.Name = "GenLabelEUR6"
        Me.GenLabelEUR6.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR6.TabIndex = 103
        Me.GenLabelEUR6.Text = "€"
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR5.Location = New System.Drawing.Point(291, 270)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR5.TabIndex = 102
        Me.GenLabelEUR5.Text = "€"
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR4.Location = New System.Drawing.Point(291, 238)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR4.TabIndex = 101
        Me.GenLabelEUR4.Text = "€"
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR3.Location = New System.Drawing.Point(291, 206)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR3.TabIndex = 100
        Me.GenLabelEUR3.Text = "€"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR2.Location = New System.Drawing.Point(291, 174)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR2.TabIndex = 99
        Me.GenLabelEUR2.Text = "€"
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR1.Location = New System.Drawing.Point(291, 110)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR1.TabIndex = 98
        Me.GenLabelEUR1.Text = "€"
        '
        'suffixBruttoBeitragBHV
        '
        Me.suffixBruttoBeitragBHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragBHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragBHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragBHV.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.suffixBruttoBeitragBHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.suffixBruttoBeitragBHV.Location = New System.Drawing.Point(291, 78)
        Me.suffixBruttoBeitragBHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBruttoBeitragBHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBruttoBeitragBHV.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBruttoBeitragBHV.Name = "suffixBruttoBeitragBHV"
        Me.suffixBruttoBeitragBHV.Size = New System.Drawing.Size(8, 16)
        Me.suffixBruttoBeitragBHV.TabIndex = 97
        Me.suffixBruttoBeitragBHV.Text = "€"
        '
        'lblBeitragsberechnungNettobeitrag
        '
        Me.lblBeitragsberechnungNettobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitragsberechnungNettobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragsberechnungNettobeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragsberechnungNettobeitrag.Appearance.TextOptions.WordWrap = (DevExpress.Utils.WordWrap.Wrap)
        Me.lblBeitragsberechnungNettobeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBeitragsberechnungNettobeitrag.Location = New System.Drawing.Point(12, 78)
        Me.lblBeitragsberechnungNettobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    End Sub

End Class

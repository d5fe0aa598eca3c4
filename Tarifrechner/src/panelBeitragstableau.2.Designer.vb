Partial Class panelBeitragstableau
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.GenLabelEUR76.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR76.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR76.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR76.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR76.Location = New System.Drawing.Point(927, 335)
        Me.GenLabelEUR76.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR76.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR76.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR76.Name = "GenLabelEUR76"
        Me.GenLabelEUR76.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR76.TabIndex = 176
        Me.GenLabelEUR76.Text = "€"
        '
        'GenLabelEUR77
        '
        Me.GenLabelEUR77.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR77.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR77.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR77.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR77.Location = New System.Drawing.Point(927, 302)
        Me.GenLabelEUR77.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR77.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR77.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR77.Name = "GenLabelEUR77"
        Me.GenLabelEUR77.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR77.TabIndex = 175
        Me.GenLabelEUR77.Text = "€"
        '
        'GenLabelEUR78
        '
        Me.GenLabelEUR78.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR78.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR78.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR78.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR78.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR78.Location = New System.Drawing.Point(927, 270)
        Me.GenLabelEUR78.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR78.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR78.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR78.Name = "GenLabelEUR78"
        Me.GenLabelEUR78.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR78.TabIndex = 174
        Me.GenLabelEUR78.Text = "€"
        '
        'GenLabelEUR79
        '
        Me.GenLabelEUR79.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR79.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR79.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR79.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR79.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR79.Location = New System.Drawing.Point(927, 238)
        Me.GenLabelEUR79.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR79.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR79.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR79.Name = "GenLabelEUR79"
        Me.GenLabelEUR79.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR79.TabIndex = 173
        Me.GenLabelEUR79.Text = "€"
        '
        'GenLabelEUR80
        '
        Me.GenLabelEUR80.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR80.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR80.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR80.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR80.Location = New System.Drawing.Point(927, 206)
        Me.GenLabelEUR80.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR80.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR80.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR80.Name = "GenLabelEUR80"
        Me.GenLabelEUR80.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR80.TabIndex = 172
        Me.GenLabelEUR80.Text = "€"
        '
        'GenLabelEUR81
        '
        Me.GenLabelEUR81.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR81.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR81.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR81.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR81.Location = New System.Drawing.Point(927, 174)
        Me.GenLabelEUR81.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR81.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR81.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR81.Name = "GenLabelEUR81"
        Me.GenLabelEUR81.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR81.TabIndex = 171
        Me.GenLabelEUR81.Text = "€"
        '
        'GenLabelEUR82
        '
        Me.GenLabelEUR82.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR82.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR82.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR82.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR82.Location = New System.Drawing.Point(927, 110)
        Me.GenLabelEUR82.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR82.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR82.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR82.Name = "GenLabelEUR82"
        Me.GenLabelEUR82.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR82.TabIndex = 170
        Me.GenLabelEUR82.Text = "€"
        '
        'GenLabelEUR83
        '
        Me.GenLabelEUR83.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR83.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR83.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR83.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR83.Location = New System.Drawing.Point(927, 78)
        Me.GenLabelEUR83.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR83.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR83.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR83.Name = "GenLabelEUR83"
        Me.GenLabelEUR83.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR83.TabIndex = 169
        Me.GenLabelEUR83.Text = "€"
        '
        'GenLabelEUR60
        '
        Me.GenLabelEUR60.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR60.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR60.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR60.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR60.Location = New System.Drawing.Point(821, 482)
        Me.GenLabelEUR60.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR60.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR60.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR60.Name = "GenLabelEUR60"
        Me.GenLabelEUR60.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR60.TabIndex = 168
        Me.GenLabelEUR60.Text = "€"
        '
        'GenLabelEUR61
        '
        Me.GenLabelEUR61.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR61.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR61.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR61.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR61.Location = New System.Drawing.Point(821, 450)
        Me.GenLabelEUR61.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR61.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR61.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR61.Name = "GenLabelEUR61"
        Me.GenLabelEUR61.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR61.TabIndex = 167
        Me.GenLabelEUR61.Text = "€"
        '
        'GenLabelEUR62
        '
        Me.GenLabelEUR62.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR62.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR62.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR62.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR62.Location = New System.Drawing.Point(821, 418)
        Me.GenLabelEUR62.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR62.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR62.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR62.Name = "GenLabelEUR62"
        Me.GenLabelEUR62.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR62.TabIndex = 166
        Me.GenLabelEUR62.Text = "€"
        '
        'GenLabelEUR63
        '
        Me.GenLabelEUR63.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR63.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR63.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR63.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR63.Location = New System.Drawing.Point(821, 366)
        Me.GenLabelEUR63.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR63.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR63.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR63.Name = "GenLabelEUR63"
        Me.GenLabelEUR63.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR63.TabIndex = 165
        Me.GenLabelEUR63.Text = "€"
        '
        'GenLabelEUR64
        '
        Me.GenLabelEUR64.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR64.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR64.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR64.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR64.Location = New System.Drawing.Point(821, 335)
        Me.GenLabelEUR64.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR64.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR64.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR64.Name = "GenLabelEUR64"
        Me.GenLabelEUR64.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR64.TabIndex = 164
        Me.GenLabelEUR64.Text = "€"
        '
        'GenLabelEUR65
        '
        Me.GenLabelEUR65.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR65.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR65.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR65.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR65.Location = New System.Drawing.Point(821, 302)
        Me.GenLabelEUR65.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR65.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR65.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR65.Name = "GenLabelEUR65"
        Me.GenLabelEUR65.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR65.TabIndex = 163
        Me.GenLabelEUR65.Text = "€"
        '
        'GenLabelEUR66
        '
        Me.GenLabelEUR66.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR66.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR66.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR66.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR66.Location = New System.Drawing.Point(821, 270)
        Me.GenLabelEUR66.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR66.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR66.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR66.Name = "GenLabelEUR66"
        Me.GenLabelEUR66.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR66.TabIndex = 162
        Me.GenLabelEUR66.Text = "€"
        '
        'GenLabelEUR67
        '
        Me.GenLabelEUR67.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR67.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR67.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR67.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR67.Location = New System.Drawing.Point(821, 238)
        Me.GenLabelEUR67.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR67.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR67.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR67.Name = "GenLabelEUR67"
        Me.GenLabelEUR67.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR67.TabIndex = 161
        Me.GenLabelEUR67.Text = "€"
        '
        'GenLabelEUR68
        '
        Me.GenLabelEUR68.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR68.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR68.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR68.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR68.Location = New System.Drawing.Point(821, 206)
        Me.GenLabelEUR68.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR68.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR68.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR68.Name = "GenLabelEUR68"
        Me.GenLabelEUR68.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR68.TabIndex = 160
        Me.GenLabelEUR68.Text = "€"
        '
        'GenLabelEUR69
        '
        Me.GenLabelEUR69.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR69.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR69.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR69.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR69.Location = New System.Drawing.Point(821, 174)
        Me.GenLabelEUR69.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR69.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR69.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR69.Name = "GenLabelEUR69"
        Me.GenLabelEUR69.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR69.TabIndex = 159
        Me.GenLabelEUR69.Text = "€"
        '
        'GenLabelEUR70
        '
        Me.GenLabelEUR70.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR70.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR70.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR70.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR70.Location = New System.Drawing.Point(821, 110)
        Me.GenLabelEUR70.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR70.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR70.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR70.Name = "GenLabelEUR70"
        Me.GenLabelEUR70.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR70.TabIndex = 158
        Me.GenLabelEUR70.Text = "€"
        '
        'GenLabelEUR71
        '
        Me.GenLabelEUR71.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR71.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR71.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR71.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR71.Location = New System.Drawing.Point(821, 78)
        Me.GenLabelEUR71.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR71.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR71.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR71.Name = "GenLabelEUR71"
        Me.GenLabelEUR71.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR71.TabIndex = 157
        Me.GenLabelEUR71.Text = "€"
        '
        'GenLabelEUR48
        '
        Me.GenLabelEUR48.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR48.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR48.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR48.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR48.Location = New System.Drawing.Point(715, 482)
        Me.GenLabelEUR48.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR48.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR48.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR48.Name = "GenLabelEUR48"
        Me.GenLabelEUR48.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR48.TabIndex = 156
        Me.GenLabelEUR48.Text = "€"
        '
        'GenLabelEUR49
        '
        Me.GenLabelEUR49.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR49.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR49.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR49.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR49.Location = New System.Drawing.Point(715, 450)
        Me.GenLabelEUR49.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR49.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR49.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR49.Name = "GenLabelEUR49"
        Me.GenLabelEUR49.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR49.TabIndex = 155
        Me.GenLabelEUR49.Text = "€"
        '
        'GenLabelEUR50
        '
        Me.GenLabelEUR50.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR50.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR50.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR50.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR50.Location = New System.Drawing.Point(715, 418)
        Me.GenLabelEUR50.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR50.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR50.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR50.Name = "GenLabelEUR50"
        Me.GenLabelEUR50.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR50.TabIndex = 154
        Me.GenLabelEUR50.Text = "€"
        '
        'GenLabelEUR51
        '
        Me.GenLabelEUR51.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR51.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR51.Location = New System.Drawing.Point(715, 366)
        Me.GenLabelEUR51.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR51.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR51.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR51.Name = "GenLabelEUR51"
        Me.GenLabelEUR51.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR51.TabIndex = 153
        Me.GenLabelEUR51.Text = "€"
        '
        'GenLabelEUR52
        '
        Me.GenLabelEUR52.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR52.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR52.Location = New System.Drawing.Point(715, 335)
        Me.GenLabelEUR52.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR52.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR52.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR52.Name = "GenLabelEUR52"
        Me.GenLabelEUR52.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR52.TabIndex = 152
        Me.GenLabelEUR52.Text = "€"
        '
        'GenLabelEUR57
        '
        Me.GenLabelEUR57.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR57.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR57.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR57.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR57.Location = New System.Drawing.Point(715, 174)
        Me.GenLabelEUR57.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR57.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR57.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR57.Name = "GenLabelEUR57"
        Me.GenLabelEUR57.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR57.TabIndex = 147
        Me.GenLabelEUR57.Text = "€"
        '
        'GenLabelEUR58
        '
        Me.GenLabelEUR58.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR58.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR58.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR58.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR58.Location = New System.Drawing.Point(715, 110)
        Me.GenLabelEUR58.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR58.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR58.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR58.Name = "GenLabelEUR58"
        Me.GenLabelEUR58.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR58.TabIndex = 146
        Me.GenLabelEUR58.Text = "€"
        '
        'GenLabelEUR59
        '
        Me.GenLabelEUR59.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR59.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR59.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR59.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR59.Location = New System.Drawing.Point(715, 78)
        Me.GenLabelEUR59.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR59.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR59.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR59.Name = "GenLabelEUR59"
        Me.GenLabelEUR59.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR59.TabIndex = 145
        Me.GenLabelEUR59.Text = "€"
        '
        'GenLabelEUR36
        '
        Me.GenLabelEUR36.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR36.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR36.Location = New System.Drawing.Point(609, 482)
        Me.GenLabelEUR36.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR36.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR36.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR36.Name = "GenLabelEUR36"
        Me.GenLabelEUR36.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR36.TabIndex = 144
        Me.GenLabelEUR36.Text = "€"
        '
        'GenLabelEUR37
        '
        Me.GenLabelEUR37.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR37.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR37.Location = New System.Drawing.Point(609, 450)
        Me.GenLabelEUR37.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR37.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR37.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR37.Name = "GenLabelEUR37"
        Me.GenLabelEUR37.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR37.TabIndex = 143
        Me.GenLabelEUR37.Text = "€"
        '
        'GenLabelEUR38
        '
        Me.GenLabelEUR38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR38.Location = New System.Drawing.Point(609, 418)
        Me.GenLabelEUR38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR38.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR38.Name = "GenLabelEUR38"
        Me.GenLabelEUR38.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR38.TabIndex = 142
        Me.GenLabelEUR38.Text = "€"
        '
        'GenLabelEUR39
        '
        Me.GenLabelEUR39.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR39.Location = New System.Drawing.Point(609, 366)
        Me.GenLabelEUR39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR39.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR39.Name = "GenLabelEUR39"
        Me.GenLabelEUR39.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR39.TabIndex = 141
        Me.GenLabelEUR39.Text = "€"
        '
        'GenLabelEUR40
        '
        Me.GenLabelEUR40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR40.Location = New System.Drawing.Point(609, 335)
        Me.GenLabelEUR40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR40.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR40.Name = "GenLabelEUR40"
        Me.GenLabelEUR40.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR40.TabIndex = 140
        Me.GenLabelEUR40.Text = "€"
        '
        'GenLabelEUR45
        '
        Me.GenLabelEUR45.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR45.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR45.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR45.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR45.Location = New System.Drawing.Point(609, 174)
        Me.GenLabelEUR45.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR45.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR45.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR45.Name = "GenLabelEUR45"
        Me.GenLabelEUR45.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR45.TabIndex = 135
        Me.GenLabelEUR45.Text = "€"
        '
        'GenLabelEUR46
        '
        Me.GenLabelEUR46.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR46.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR46.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR46.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR46.Location = New System.Drawing.Point(609, 110)
        Me.GenLabelEUR46.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR46.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR46.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR46.Name = "GenLabelEUR46"
        Me.GenLabelEUR46.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR46.TabIndex = 134
        Me.GenLabelEUR46.Text = "€"
        Me.GenLabelEUR46.Visible = False
        '
        'GenLabelEUR47
        '
        Me.GenLabelEUR47.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR47.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR47.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR47.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR47.Location = New System.Drawing.Point(609, 78)
        Me.GenLabelEUR47.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR47.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR47.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR47.Name = "GenLabelEUR47"
        Me.GenLabelEUR47.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR47.TabIndex = 133
        Me.GenLabelEUR47.Text = "€"
        '
        'GenLabelEUR24
        '
        Me.GenLabelEUR24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    End Sub

End Class

Partial Class panelSparteHaftpflicht
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteHaftpflicht))
        '
        'grp03Zusatzrisiken
        '
        Me.grp03Zusatzrisiken.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03Zusatzrisiken.Appearance.Options.UseBackColor = True
        Me.grp03Zusatzrisiken.Appearance.Options.UseBorderColor = True
        Me.grp03Zusatzrisiken.Appearance.Options.UseFont = True
        Me.grp03Zusatzrisiken.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03Zusatzrisiken.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp03Zusatzrisiken.AppearanceCaption.Options.UseFont = True
        Me.grp03Zusatzrisiken.AppearanceCaption.Options.UseForeColor = True
        Me.grp03Zusatzrisiken.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabel13)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabel12)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabel10)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabelEUR29)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabelEUR30)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabelEUR31)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabelEUR26)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabelEUR27)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabelEUR28)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabelEUR23)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabelEUR24)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabelEUR25)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabel5)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabel6)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabel7)
        Me.grp03Zusatzrisiken.Controls.Add(Me.GenLabel8)
        Me.grp03Zusatzrisiken.Controls.Add(Me.PictureBox3)
        Me.grp03Zusatzrisiken.Controls.Add(Me.curBeitragKfz1)
        Me.grp03Zusatzrisiken.Controls.Add(Me.chkKfz1)
        Me.grp03Zusatzrisiken.Controls.Add(Me.curBSKfz3)
        Me.grp03Zusatzrisiken.Controls.Add(Me.intMengeKfz2)
        Me.grp03Zusatzrisiken.Controls.Add(Me.curBeitragKfz3)
        Me.grp03Zusatzrisiken.Controls.Add(Me.intMengeKfz3)
        Me.grp03Zusatzrisiken.Controls.Add(Me.txtWagnisKfz3)
        Me.grp03Zusatzrisiken.Controls.Add(Me.txtWagnisKfz1)
        Me.grp03Zusatzrisiken.Controls.Add(Me.chkKfz3)
        Me.grp03Zusatzrisiken.Controls.Add(Me.curBSKfz1)
        Me.grp03Zusatzrisiken.Controls.Add(Me.intMengeKfz1)
        Me.grp03Zusatzrisiken.Controls.Add(Me.curBSKfz2)
        Me.grp03Zusatzrisiken.Controls.Add(Me.chkKfz2)
        Me.grp03Zusatzrisiken.Controls.Add(Me.curBeitragKfz2)
        Me.grp03Zusatzrisiken.Controls.Add(Me.txtWagnisKfz2)
        Me.grp03Zusatzrisiken.Enabled = False
        Me.grp03Zusatzrisiken.FireScrollEventOnMouseWheel = True
        Me.grp03Zusatzrisiken.Label = "Zusatzrisiken"
        Me.grp03Zusatzrisiken.Location = New System.Drawing.Point(0, 567)
        Me.grp03Zusatzrisiken.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03Zusatzrisiken.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03Zusatzrisiken.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03Zusatzrisiken.Name = "grp03Zusatzrisiken"
        Me.grp03Zusatzrisiken.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03Zusatzrisiken.Size = New System.Drawing.Size(944, 180)
        Me.grp03Zusatzrisiken.TabIndex = 2
        Me.grp03Zusatzrisiken.UseDisabledStatePainter = False
        '
        'GenLabel13
        '
        Me.GenLabel13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel13.Location = New System.Drawing.Point(28, 140)
        Me.GenLabel13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel13.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.GenLabel13.Name = "GenLabel13"
        Me.GenLabel13.Size = New System.Drawing.Size(268, 28)
        Me.GenLabel13.TabIndex = 34
        Me.GenLabel13.Text = "Selbstfahrende Arbeitsmaschinen mit nicht " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mehr als 20 km/h Höchstgeschwindigkeit"
        '
        'GenLabel12
        '
        Me.GenLabel12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel12.Location = New System.Drawing.Point(28, 96)
        Me.GenLabel12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel12.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.GenLabel12.Name = "GenLabel12"
        Me.GenLabel12.Size = New System.Drawing.Size(244, 28)
        Me.GenLabel12.TabIndex = 33
        Me.GenLabel12.Text = "Hub- und Gabelstapler über 6 km/h bis " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "max. 20 km/h Höchstgeschwindigkeit"
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel10.Location = New System.Drawing.Point(28, 52)
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(263, 28)
        Me.GenLabel10.TabIndex = 32
        Me.GenLabel10.Text = "Hub- und Gabelstapler, Raupenschlepper, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zugmaschinen mit bis 6 km/h"
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR29.Location = New System.Drawing.Point(909, 140)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR29.TabIndex = 27
        Me.GenLabelEUR29.Text = "€"
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR30.Location = New System.Drawing.Point(489, 140)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(19, 14)
        Me.GenLabelEUR30.TabIndex = 23
        Me.GenLabelEUR30.Text = "Kfz"
        '
        'GenLabelEUR31
        '
        Me.GenLabelEUR31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR31.Location = New System.Drawing.Point(635, 140)
        Me.GenLabelEUR31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR31.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR31.Name = "GenLabelEUR31"
        Me.GenLabelEUR31.Size = New System.Drawing.Size(34, 16)
        Me.GenLabelEUR31.TabIndex = 25
        Me.GenLabelEUR31.Text = "€/Kfz"
        '
        'GenLabelEUR26
        '
        Me.GenLabelEUR26.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR26.Location = New System.Drawing.Point(909, 96)
        Me.GenLabelEUR26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR26.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR26.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR26.Name = "GenLabelEUR26"
        Me.GenLabelEUR26.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR26.TabIndex = 19
        Me.GenLabelEUR26.Text = "€"
        '
        'GenLabelEUR27
        '
        Me.GenLabelEUR27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR27.Location = New System.Drawing.Point(488, 96)
        Me.GenLabelEUR27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR27.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR27.Name = "GenLabelEUR27"
        Me.GenLabelEUR27.Size = New System.Drawing.Size(19, 14)
        Me.GenLabelEUR27.TabIndex = 15
        Me.GenLabelEUR27.Text = "Kfz"
        '
        'GenLabelEUR28
        '
        Me.GenLabelEUR28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR28.Location = New System.Drawing.Point(634, 96)
        Me.GenLabelEUR28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR28.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR28.Name = "GenLabelEUR28"
        Me.GenLabelEUR28.Size = New System.Drawing.Size(34, 16)
        Me.GenLabelEUR28.TabIndex = 17
        Me.GenLabelEUR28.Text = "€/Kfz"
        '
        'GenLabelEUR23
        '
        Me.GenLabelEUR23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR23.Location = New System.Drawing.Point(909, 52)
        Me.GenLabelEUR23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR23.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR23.Name = "GenLabelEUR23"
        Me.GenLabelEUR23.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR23.TabIndex = 11
        Me.GenLabelEUR23.Text = "€"
        '
        'GenLabelEUR24
        '
        Me.GenLabelEUR24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR24.Location = New System.Drawing.Point(488, 52)
        Me.GenLabelEUR24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR24.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR24.Name = "GenLabelEUR24"
        Me.GenLabelEUR24.Size = New System.Drawing.Size(19, 14)
        Me.GenLabelEUR24.TabIndex = 5
        Me.GenLabelEUR24.Text = "Kfz"
        '
        'GenLabelEUR25
        '
        Me.GenLabelEUR25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR25.Location = New System.Drawing.Point(634, 52)
        Me.GenLabelEUR25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR25.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR25.Name = "GenLabelEUR25"
        Me.GenLabelEUR25.Size = New System.Drawing.Size(34, 16)
        Me.GenLabelEUR25.TabIndex = 8
        Me.GenLabelEUR25.Text = "€/Kfz"
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel5.Location = New System.Drawing.Point(345, 27)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(64, 14)
        Me.GenLabel5.TabIndex = 1
        Me.GenLabel5.Text = "Wagnisnr."
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel6.Location = New System.Drawing.Point(424, 27)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(42, 14)
        Me.GenLabel6.TabIndex = 3
        Me.GenLabel6.Text = "Menge"
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel7.Location = New System.Drawing.Point(565, 27)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(79, 14)
        Me.GenLabel7.TabIndex = 6
        Me.GenLabel7.Text = "Beitragssatz"
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel8.Location = New System.Drawing.Point(815, 27)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(45, 14)
        Me.GenLabel8.TabIndex = 9
        Me.GenLabel8.Text = "Beitrag"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox3.TabIndex = 19
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'curBeitragKfz1
        '
        Me.curBeitragKfz1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragKfz1.EditValue = ""
        Me.curBeitragKfz1.Fehlermeldung = Nothing
        Me.curBeitragKfz1.HideValueByDisabling = False
        Me.curBeitragKfz1.IsError = False
        Me.curBeitragKfz1.IsPflichtfeld = False
        Me.curBeitragKfz1.IsReadOnly = True
        Me.curBeitragKfz1.KillValueByDisabling = True
        Me.curBeitragKfz1.Location = New System.Drawing.Point(815, 47)
        Me.curBeitragKfz1.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitragKfz1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragKfz1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragKfz1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragKfz1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragKfz1.Name = "curBeitragKfz1"
        Me.curBeitragKfz1.NullByDisabled = True
        Me.curBeitragKfz1.NumericFormat = "n2"
        Me.curBeitragKfz1.Precision = 2
        Me.curBeitragKfz1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragKfz1.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBeitragKfz1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragKfz1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragKfz1.Properties.Appearance.Options.UseBackColor = True
        Me.curBeitragKfz1.Properties.Appearance.Options.UseFont = True
        Me.curBeitragKfz1.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragKfz1.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragKfz1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragKfz1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitragKfz1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragKfz1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragKfz1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragKfz1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragKfz1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragKfz1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragKfz1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragKfz1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragKfz1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragKfz1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragKfz1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragKfz1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitragKfz1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragKfz1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragKfz1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragKfz1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragKfz1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragKfz1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragKfz1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragKfz1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragKfz1.Properties.AutoHeight = False
        Me.curBeitragKfz1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitragKfz1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragKfz1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragKfz1.Properties.ReadOnly = True
        Me.curBeitragKfz1.Round1000 = False
        Me.curBeitragKfz1.ShowErrorMsg = True
        Me.curBeitragKfz1.ShowZeroValue = False
        Me.curBeitragKfz1.Size = New System.Drawing.Size(90, 25)
        Me.curBeitragKfz1.TabIndex = 10
        Me.curBeitragKfz1.TabStop = False
        '
        'chkKfz1
        '
        Me.chkKfz1.Enabled = False
        Me.chkKfz1.Fehlermeldung = Nothing
        Me.chkKfz1.IsError = False
        Me.chkKfz1.IsPflichtfeld = False
        Me.chkKfz1.KillCheckByDisabling = False
        Me.chkKfz1.Location = New System.Drawing.Point(7, 49)
        Me.chkKfz1.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkKfz1.Name = "chkKfz1"
        Me.chkKfz1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkKfz1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKfz1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkKfz1.Properties.Appearance.Options.UseBackColor = True
        Me.chkKfz1.Properties.Appearance.Options.UseFont = True
        Me.chkKfz1.Properties.Appearance.Options.UseForeColor = True
        Me.chkKfz1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkKfz1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKfz1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKfz1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkKfz1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkKfz1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkKfz1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkKfz1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKfz1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKfz1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkKfz1.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkKfz1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkKfz1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkKfz1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKfz1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKfz1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkKfz1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkKfz1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkKfz1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkKfz1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKfz1.Properties.Caption = ""
        Me.chkKfz1.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkKfz1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkKfz1.Size = New System.Drawing.Size(313, 19)
        Me.chkKfz1.TabIndex = 0
        Me.chkKfz1.Tag = "Save"
        '
        'curBSKfz3
        '
        Me.curBSKfz3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBSKfz3.EditValue = ""
        Me.curBSKfz3.Fehlermeldung = Nothing
        Me.curBSKfz3.HideValueByDisabling = False
        Me.curBSKfz3.IsError = False
        Me.curBSKfz3.IsPflichtfeld = False
        Me.curBSKfz3.IsReadOnly = True
        Me.curBSKfz3.KillValueByDisabling = True
        Me.curBSKfz3.Location = New System.Drawing.Point(565, 135)
        Me.curBSKfz3.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBSKfz3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBSKfz3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBSKfz3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBSKfz3.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBSKfz3.Name = "curBSKfz3"
        Me.curBSKfz3.NullByDisabled = True
        Me.curBSKfz3.NumericFormat = "n2"
        Me.curBSKfz3.Precision = 2
        Me.curBSKfz3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBSKfz3.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBSKfz3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBSKfz3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBSKfz3.Properties.Appearance.Options.UseBackColor = True
        Me.curBSKfz3.Properties.Appearance.Options.UseFont = True
        Me.curBSKfz3.Properties.Appearance.Options.UseForeColor = True
        Me.curBSKfz3.Properties.Appearance.Options.UseTextOptions = True
        Me.curBSKfz3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBSKfz3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBSKfz3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBSKfz3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBSKfz3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBSKfz3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBSKfz3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBSKfz3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBSKfz3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBSKfz3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBSKfz3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBSKfz3.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBSKfz3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBSKfz3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBSKfz3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBSKfz3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBSKfz3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBSKfz3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBSKfz3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBSKfz3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBSKfz3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBSKfz3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBSKfz3.Properties.AutoHeight = False
        Me.curBSKfz3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBSKfz3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBSKfz3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBSKfz3.Properties.ReadOnly = True
        Me.curBSKfz3.Round1000 = False
        Me.curBSKfz3.ShowErrorMsg = True
        Me.curBSKfz3.ShowZeroValue = False
        Me.curBSKfz3.Size = New System.Drawing.Size(65, 25)
        Me.curBSKfz3.TabIndex = 24
        Me.curBSKfz3.TabStop = False
        '
        'intMengeKfz2
        '
        Me.intMengeKfz2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intMengeKfz2.EditValue = ""
        Me.intMengeKfz2.Enabled = False
        Me.intMengeKfz2.Fehlermeldung = Nothing
        Me.intMengeKfz2.HideValueByDisabling = True
        Me.intMengeKfz2.IsError = False
        Me.intMengeKfz2.IsPflichtfeld = False
        Me.intMengeKfz2.IsReadOnly = False
        Me.intMengeKfz2.KillValueByDisabling = False
        Me.intMengeKfz2.Location = New System.Drawing.Point(424, 91)
        Me.intMengeKfz2.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intMengeKfz2.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.intMengeKfz2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intMengeKfz2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intMengeKfz2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intMengeKfz2.Name = "intMengeKfz2"
        Me.intMengeKfz2.NullByDisabled = True
        Me.intMengeKfz2.NumericFormat = "n0"
        Me.intMengeKfz2.Precision = 0
        Me.intMengeKfz2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intMengeKfz2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengeKfz2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intMengeKfz2.Properties.Appearance.Options.UseFont = True
        Me.intMengeKfz2.Properties.Appearance.Options.UseForeColor = True
        Me.intMengeKfz2.Properties.Appearance.Options.UseTextOptions = True
        Me.intMengeKfz2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intMengeKfz2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intMengeKfz2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengeKfz2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intMengeKfz2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intMengeKfz2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intMengeKfz2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intMengeKfz2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intMengeKfz2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intMengeKfz2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengeKfz2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intMengeKfz2.Properties.AppearanceFocused.Options.UseFont = True
        Me.intMengeKfz2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intMengeKfz2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intMengeKfz2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMengeKfz2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intMengeKfz2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intMengeKfz2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intMengeKfz2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intMengeKfz2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intMengeKfz2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intMengeKfz2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intMengeKfz2.Properties.AutoHeight = False
        Me.intMengeKfz2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.intMengeKfz2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intMengeKfz2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intMengeKfz2.Round1000 = False
        Me.intMengeKfz2.ShowErrorMsg = True
        Me.intMengeKfz2.ShowZeroValue = False
        Me.intMengeKfz2.Size = New System.Drawing.Size(60, 25)
        Me.intMengeKfz2.TabIndex = 14
        Me.intMengeKfz2.Tag = "Save"

    End Sub
End Class

Partial Class panelSparteHaftpflicht
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteHaftpflicht))
        Me.cmbVSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbVSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbVSU.Properties.AutoHeight = False
        Me.cmbVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbVSU.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbVSU.Properties.Items.AddRange(New Object() {"2.000.000 EUR für Personenschäden, 1.000.000 EUR für Sach- und Vermögensschäden", "2.000.000 EUR pauschal für Personen-, Sach- und Vermögensschäden", "3.000.000 EUR pauschal für Personen-, Sach- und Vermögensschäden", "5.000.000 EUR pauschal für Personen-, Sach- und Vermögensschäden"})
        Me.cmbVSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbVSU.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbVSU.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbVSU.ShowErrorMsg = True
        Me.cmbVSU.Size = New System.Drawing.Size(560, 25)
        Me.cmbVSU.TabIndex = 1
        '
        'GenLabel9
        '
        Me.GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel9.Location = New System.Drawing.Point(11, 67)
        Me.GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(88, 14)
        Me.GenLabel9.TabIndex = 2
        Me.GenLabel9.Text = "Umweltrisiken"
        '
        'lblTransport
        '
        Me.lblTransport.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblTransport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTransport.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTransport.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTransport.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTransport.Location = New System.Drawing.Point(12, 32)
        Me.lblTransport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblTransport.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTransport.Margin = New System.Windows.Forms.Padding(4)
        Me.lblTransport.Name = "lblTransport"
        Me.lblTransport.Size = New System.Drawing.Size(134, 14)
        Me.lblTransport.TabIndex = 0
        Me.lblTransport.Text = "Versicherungssummen"
        '
        'GenLabelEUR12
        '
        Me.GenLabelEUR12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR12.Location = New System.Drawing.Point(908, 253)
        Me.GenLabelEUR12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR12.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR12.Name = "GenLabelEUR12"
        Me.GenLabelEUR12.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR12.TabIndex = 49
        Me.GenLabelEUR12.Text = "€"
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR11.Location = New System.Drawing.Point(527, 253)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR11.TabIndex = 43
        Me.GenLabelEUR11.Text = "€"
        '
        'GenLabelEUR13
        '
        Me.GenLabelEUR13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR13.Location = New System.Drawing.Point(773, 253)
        Me.GenLabelEUR13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR13.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR13.Name = "GenLabelEUR13"
        Me.GenLabelEUR13.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR13.TabIndex = 47
        Me.GenLabelEUR13.Text = "€"
        '
        'GenLabelEUR9
        '
        Me.GenLabelEUR9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR9.Location = New System.Drawing.Point(908, 221)
        Me.GenLabelEUR9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR9.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR9.Name = "GenLabelEUR9"
        Me.GenLabelEUR9.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR9.TabIndex = 39
        Me.GenLabelEUR9.Text = "€"
        '
        'GenLabelEUR8
        '
        Me.GenLabelEUR8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR8.Location = New System.Drawing.Point(527, 221)
        Me.GenLabelEUR8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR8.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR8.Name = "GenLabelEUR8"
        Me.GenLabelEUR8.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR8.TabIndex = 33
        Me.GenLabelEUR8.Text = "€"
        '
        'GenLabelEUR10
        '
        Me.GenLabelEUR10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR10.Location = New System.Drawing.Point(773, 221)
        Me.GenLabelEUR10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR10.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR10.Name = "GenLabelEUR10"
        Me.GenLabelEUR10.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR10.TabIndex = 37
        Me.GenLabelEUR10.Text = "€"
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR4.Location = New System.Drawing.Point(908, 188)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR4.TabIndex = 29
        Me.GenLabelEUR4.Text = "€"
        '
        'GenLabelEUR6
        '
        Me.GenLabelEUR6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR6.Location = New System.Drawing.Point(773, 188)
        Me.GenLabelEUR6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR6.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR6.Name = "GenLabelEUR6"
        Me.GenLabelEUR6.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR6.TabIndex = 27
        Me.GenLabelEUR6.Text = "€"
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(908, 156)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR1.TabIndex = 19
        Me.GenLabelEUR1.Text = "€"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR2.Location = New System.Drawing.Point(527, 156)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR2.TabIndex = 10
        Me.GenLabelEUR2.Text = "€"
        '
        'GenLabelEUR7
        '
        Me.GenLabelEUR7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR7.Location = New System.Drawing.Point(633, 188)
        Me.GenLabelEUR7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR7.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR7.Name = "GenLabelEUR7"
        Me.GenLabelEUR7.Size = New System.Drawing.Size(47, 16)
        Me.GenLabelEUR7.TabIndex = 25
        Me.GenLabelEUR7.Text = "€/Pers."
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR3.Location = New System.Drawing.Point(487, 188)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(70, 14)
        Me.GenLabelEUR3.TabIndex = 23
        Me.GenLabelEUR3.Text = "Person(en)"
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR5.Location = New System.Drawing.Point(773, 156)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR5.TabIndex = 16
        Me.GenLabelEUR5.Text = "€"
        '
        'infoUSV04Umweltschadensversicherung
        '
        Me.infoUSV04Umweltschadensversicherung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoUSV04Umweltschadensversicherung.Image = CType(resources.GetObject("infoUSV04Umweltschadensversicherung.Image"), System.Drawing.Image)
        Me.infoUSV04Umweltschadensversicherung.Location = New System.Drawing.Point(923, 18)
        Me.infoUSV04Umweltschadensversicherung.Margin = New System.Windows.Forms.Padding(0)
        Me.infoUSV04Umweltschadensversicherung.Name = "infoUSV04Umweltschadensversicherung"
        Me.infoUSV04Umweltschadensversicherung.Size = New System.Drawing.Size(14, 14)
        Me.infoUSV04Umweltschadensversicherung.TabIndex = 19
        Me.infoUSV04Umweltschadensversicherung.TabStop = False
        Me.infoUSV04Umweltschadensversicherung.Visible = False
        '
        'optUmweltrisiken
        '
        Me.optUmweltrisiken.Location = New System.Drawing.Point(340, 60)
        Me.optUmweltrisiken.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optUmweltrisiken.Name = "optUmweltrisiken"
        Me.optUmweltrisiken.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optUmweltrisiken.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optUmweltrisiken.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optUmweltrisiken.Properties.Appearance.Options.UseBackColor = True
        Me.optUmweltrisiken.Properties.Appearance.Options.UseFont = True
        Me.optUmweltrisiken.Properties.Appearance.Options.UseForeColor = True
        Me.optUmweltrisiken.Properties.Appearance.Options.UseTextOptions = True
        Me.optUmweltrisiken.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optUmweltrisiken.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optUmweltrisiken.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optUmweltrisiken.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optUmweltrisiken.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optUmweltrisiken.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optUmweltrisiken.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optUmweltrisiken.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optUmweltrisiken.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optUmweltrisiken.Properties.AppearanceFocused.Options.UseFont = True
        Me.optUmweltrisiken.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optUmweltrisiken.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optUmweltrisiken.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optUmweltrisiken.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optUmweltrisiken.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optUmweltrisiken.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optUmweltrisiken.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optUmweltrisiken.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optUmweltrisiken.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optUmweltrisiken.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optUmweltrisiken.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Keine weiteren Umweltrisiken außer mitversicherte Risiken gemäß Deckungskonzept"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Weitere Umweltrisiken vorhanden")})
        Me.optUmweltrisiken.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optUmweltrisiken.Size = New System.Drawing.Size(577, 52)
        Me.optUmweltrisiken.TabIndex = 3
        Me.optUmweltrisiken.Tag = "Save"
        '
        'lblFussnote
        '
        Me.lblFussnote.Appearance.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFussnote.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFussnote.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFussnote.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFussnote.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFussnote.Location = New System.Drawing.Point(251, 153)
        Me.lblFussnote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFussnote.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFussnote.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFussnote.Name = "lblFussnote"
        Me.lblFussnote.Size = New System.Drawing.Size(12, 14)
        Me.lblFussnote.TabIndex = 5
        Me.lblFussnote.Text = "*)"
        Me.lblFussnote.Visible = False
        '
        'lblWagnis1
        '
        Me.lblWagnis1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblWagnis1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblWagnis1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblWagnis1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblWagnis1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWagnis1.Location = New System.Drawing.Point(11, 156)
        Me.lblWagnis1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblWagnis1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblWagnis1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblWagnis1.Name = "lblWagnis1"
        Me.lblWagnis1.Size = New System.Drawing.Size(240, 14)
        Me.lblWagnis1.TabIndex = 4
        Me.lblWagnis1.Text = "Bruttojahreslohn- und -gehaltssumme"
        '
        'lblWagnis
        '
        Me.lblWagnis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblWagnis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblWagnis.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblWagnis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblWagnis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWagnis.Location = New System.Drawing.Point(344, 131)
        Me.lblWagnis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblWagnis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblWagnis.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblWagnis.Name = "lblWagnis"
        Me.lblWagnis.Size = New System.Drawing.Size(64, 14)
        Me.lblWagnis.TabIndex = 6
        Me.lblWagnis.Text = "Wagnisnr."
        '
        'lblWagnis3
        '
        Me.lblWagnis3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblWagnis3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblWagnis3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblWagnis3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblWagnis3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWagnis3.Location = New System.Drawing.Point(11, 187)
        Me.lblWagnis3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblWagnis3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblWagnis3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblWagnis3.Name = "lblWagnis3"
        Me.lblWagnis3.Size = New System.Drawing.Size(313, 14)
        Me.lblWagnis3.TabIndex = 20
        Me.lblWagnis3.Text = "Personen"
        '
        'lblWagnis4
        '
        Me.lblWagnis4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblWagnis4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblWagnis4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblWagnis4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblWagnis4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWagnis4.Location = New System.Drawing.Point(11, 220)
        Me.lblWagnis4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblWagnis4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblWagnis4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblWagnis4.Name = "lblWagnis4"
        Me.lblWagnis4.Size = New System.Drawing.Size(313, 14)
        Me.lblWagnis4.TabIndex = 30
        Me.lblWagnis4.Text = "Jahresumsatzsumme"
        '
        'intMenge3
        '
        Me.intMenge3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intMenge3.EditValue = ""
        Me.intMenge3.Enabled = False
        Me.intMenge3.Fehlermeldung = Nothing
        Me.intMenge3.HideValueByDisabling = True
        Me.intMenge3.IsError = False
        Me.intMenge3.IsPflichtfeld = False
        Me.intMenge3.IsReadOnly = False
        Me.intMenge3.KillValueByDisabling = False
        Me.intMenge3.Location = New System.Drawing.Point(423, 183)
        Me.intMenge3.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intMenge3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.intMenge3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intMenge3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intMenge3.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intMenge3.Name = "intMenge3"
        Me.intMenge3.NullByDisabled = True
        Me.intMenge3.NumericFormat = "n0"
        Me.intMenge3.Precision = 0
        Me.intMenge3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intMenge3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMenge3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intMenge3.Properties.Appearance.Options.UseFont = True
        Me.intMenge3.Properties.Appearance.Options.UseForeColor = True
        Me.intMenge3.Properties.Appearance.Options.UseTextOptions = True
        Me.intMenge3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intMenge3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intMenge3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMenge3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intMenge3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intMenge3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intMenge3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intMenge3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intMenge3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intMenge3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMenge3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intMenge3.Properties.AppearanceFocused.Options.UseFont = True
        Me.intMenge3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intMenge3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intMenge3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intMenge3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intMenge3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intMenge3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intMenge3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intMenge3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intMenge3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intMenge3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intMenge3.Properties.AutoHeight = False
        Me.intMenge3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.intMenge3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intMenge3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intMenge3.Round1000 = False
        Me.intMenge3.ShowErrorMsg = True
        Me.intMenge3.ShowZeroValue = False
        Me.intMenge3.Size = New System.Drawing.Size(60, 25)
        Me.intMenge3.TabIndex = 22
        Me.intMenge3.Tag = "Save"
        '
        'txtWagnis1
        '
        Me.txtWagnis1.Fehlermeldung = Nothing
        Me.txtWagnis1.HideValueByDisabling = True
        Me.txtWagnis1.IsError = False
        Me.txtWagnis1.IsPflichtfeld = False
        Me.txtWagnis1.IsReadOnly = True
        Me.txtWagnis1.KillValueByDisabling = False
        Me.txtWagnis1.Location = New System.Drawing.Point(344, 151)
        Me.txtWagnis1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtWagnis1.Name = "txtWagnis1"
        Me.txtWagnis1.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtWagnis1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnis1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtWagnis1.Properties.Appearance.Options.UseBackColor = True
        Me.txtWagnis1.Properties.Appearance.Options.UseFont = True
        Me.txtWagnis1.Properties.Appearance.Options.UseForeColor = True
        Me.txtWagnis1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtWagnis1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnis1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtWagnis1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtWagnis1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtWagnis1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtWagnis1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtWagnis1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtWagnis1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnis1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtWagnis1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtWagnis1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtWagnis1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtWagnis1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnis1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtWagnis1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtWagnis1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtWagnis1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtWagnis1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtWagnis1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtWagnis1.Properties.AutoHeight = False
        Me.txtWagnis1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtWagnis1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtWagnis1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWagnis1.Properties.ReadOnly = True
        Me.txtWagnis1.Size = New System.Drawing.Size(64, 25)
        Me.txtWagnis1.TabIndex = 7
        Me.txtWagnis1.TabStop = False
        '
        'txtWagnis3
        '
        Me.txtWagnis3.Fehlermeldung = Nothing
        Me.txtWagnis3.HideValueByDisabling = True
        Me.txtWagnis3.IsError = False
        Me.txtWagnis3.IsPflichtfeld = False
        Me.txtWagnis3.IsReadOnly = True
        Me.txtWagnis3.KillValueByDisabling = False
        Me.txtWagnis3.Location = New System.Drawing.Point(344, 183)
        Me.txtWagnis3.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtWagnis3.Name = "txtWagnis3"
        Me.txtWagnis3.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtWagnis3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnis3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtWagnis3.Properties.Appearance.Options.UseBackColor = True
        Me.txtWagnis3.Properties.Appearance.Options.UseFont = True
        Me.txtWagnis3.Properties.Appearance.Options.UseForeColor = True
        Me.txtWagnis3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtWagnis3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnis3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtWagnis3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtWagnis3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtWagnis3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtWagnis3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtWagnis3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtWagnis3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnis3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtWagnis3.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtWagnis3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtWagnis3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtWagnis3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnis3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtWagnis3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtWagnis3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtWagnis3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtWagnis3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtWagnis3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtWagnis3.Properties.AutoHeight = False
        Me.txtWagnis3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtWagnis3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtWagnis3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWagnis3.Properties.ReadOnly = True
        Me.txtWagnis3.Size = New System.Drawing.Size(64, 25)
        Me.txtWagnis3.TabIndex = 21
        Me.txtWagnis3.TabStop = False
        '
        'txtWagnis4
        '
        Me.txtWagnis4.Fehlermeldung = Nothing
        Me.txtWagnis4.HideValueByDisabling = True
        Me.txtWagnis4.IsError = False
    End Sub

End Class

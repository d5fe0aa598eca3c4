Partial Class ucAllgemeineFragenHaft
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAllgemeineFragenHaft))
        Me.dtmVertragsende.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtmVertragsende.Properties.LookAndFeel.SkinName = "Rentador"
        Me.dtmVertragsende.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dtmVertragsende.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtmVertragsende.Size = New System.Drawing.Size(100, 25)
        Me.dtmVertragsende.TabIndex = 7
        Me.sufVertragsende.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVertragsende.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVertragsende.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVertragsende.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufVertragsende.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sufVertragsende.Location = New System.Drawing.Point(574, 94)
        Me.sufVertragsende.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVertragsende.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVertragsende.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.sufVertragsende.Name = "sufVertragsende"
        Me.sufVertragsende.Size = New System.Drawing.Size(72, 16)
        Me.sufVertragsende.TabIndex = 8
        Me.sufVertragsende.Text = "(TT.MM.JJJJ)"
        Me.optVertragsdauer.EditValue = CType(1, Short)
        Me.optVertragsdauer.Location = New System.Drawing.Point(417, 23)
        Me.optVertragsdauer.Name = "optVertragsdauer"
        Me.optVertragsdauer.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optVertragsdauer.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.Appearance.Options.UseBackColor = True
        Me.optVertragsdauer.Properties.Appearance.Options.UseFont = True
        Me.optVertragsdauer.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optVertragsdauer.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.AppearanceFocused.Options.UseFont = True
        Me.optVertragsdauer.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optVertragsdauer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optVertragsdauer.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1 Jahr"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "3 Jahre"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Individuell")})
        Me.optVertragsdauer.Size = New System.Drawing.Size(292, 31)
        Me.optVertragsdauer.TabIndex = 1
        Me.dtmVertragsbeginn.EditValue = Nothing
        Me.dtmVertragsbeginn.Location = New System.Drawing.Point(467, 59)
        Me.dtmVertragsbeginn.Name = "dtmVertragsbeginn"
        Me.dtmVertragsbeginn.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.Appearance.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDown.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceWeekNumber.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceWeekNumber.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AutoHeight = False
        Me.dtmVertragsbeginn.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.dtmVertragsbeginn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtmVertragsbeginn.Properties.LookAndFeel.SkinName = "Rentador"
        Me.dtmVertragsbeginn.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dtmVertragsbeginn.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtmVertragsbeginn.Size = New System.Drawing.Size(100, 25)
        Me.dtmVertragsbeginn.TabIndex = 4
        Me.sufVertragsbeginn.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVertragsbeginn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVertragsbeginn.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVertragsbeginn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufVertragsbeginn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sufVertragsbeginn.Location = New System.Drawing.Point(574, 63)
        Me.sufVertragsbeginn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVertragsbeginn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVertragsbeginn.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.sufVertragsbeginn.Name = "sufVertragsbeginn"
        Me.sufVertragsbeginn.Size = New System.Drawing.Size(72, 16)
        Me.sufVertragsbeginn.TabIndex = 5
        Me.sufVertragsbeginn.Text = "(TT.MM.JJJJ)"
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 19
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        Me.lblVertragsbeginn.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVertragsbeginn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVertragsbeginn.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVertragsbeginn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVertragsbeginn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVertragsbeginn.Location = New System.Drawing.Point(17, 67)
        Me.lblVertragsbeginn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVertragsbeginn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVertragsbeginn.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVertragsbeginn.Name = "lblVertragsbeginn"
        Me.lblVertragsbeginn.Size = New System.Drawing.Size(195, 16)
        Me.lblVertragsbeginn.TabIndex = 2
        Me.lblVertragsbeginn.Text = "Vertragslaufzeit"
        Me.lblVertragsdauer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVertragsdauer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVertragsdauer.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVertragsdauer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVertragsdauer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVertragsdauer.Location = New System.Drawing.Point(17, 35)
        Me.lblVertragsdauer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVertragsdauer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVertragsdauer.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVertragsdauer.Name = "lblVertragsdauer"
        Me.lblVertragsdauer.Size = New System.Drawing.Size(195, 16)
        Me.lblVertragsdauer.TabIndex = 0
        Me.lblVertragsdauer.Text = "Vertragsdauer"
        Me.grp04Umweltrisiken.AktivesPanel = True
        Me.grp04Umweltrisiken.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp04Umweltrisiken.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp04Umweltrisiken.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04Umweltrisiken.Appearance.Options.UseBackColor = True
        Me.grp04Umweltrisiken.Appearance.Options.UseBorderColor = True
        Me.grp04Umweltrisiken.Appearance.Options.UseFont = True
        Me.grp04Umweltrisiken.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04Umweltrisiken.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp04Umweltrisiken.AppearanceCaption.Options.UseFont = True
        Me.grp04Umweltrisiken.AppearanceCaption.Options.UseForeColor = True
        Me.grp04Umweltrisiken.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04Umweltrisiken.Controls.Add(Me.infoFrage04_01)
        Me.grp04Umweltrisiken.Controls.Add(Me.lblFrage04_02a)
        Me.grp04Umweltrisiken.Controls.Add(Me.lblFrage04_03a)
        Me.grp04Umweltrisiken.Controls.Add(Me.lblFrage04_03)
        Me.grp04Umweltrisiken.Controls.Add(Me.txtFrage04_03a)
        Me.grp04Umweltrisiken.Controls.Add(Me.optFrage04_03)
        Me.grp04Umweltrisiken.Controls.Add(Me.lblFrage04_02)
        Me.grp04Umweltrisiken.Controls.Add(Me.txtFrage04_02a)
        Me.grp04Umweltrisiken.Controls.Add(Me.lblFrage04_01)
        Me.grp04Umweltrisiken.Controls.Add(Me.optFrage04_02)
        Me.grp04Umweltrisiken.Controls.Add(Me.optFrage04_01)
        Me.grp04Umweltrisiken.Controls.Add(Me.PictureBox3)
        Me.grp04Umweltrisiken.FireScrollEventOnMouseWheel = True
        Me.grp04Umweltrisiken.Label = "Allgemeine Angaben zu den Umweltrisiken"
        Me.grp04Umweltrisiken.Location = New System.Drawing.Point(0, 1442)
        Me.grp04Umweltrisiken.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04Umweltrisiken.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04Umweltrisiken.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04Umweltrisiken.Name = "grp04Umweltrisiken"
        Me.grp04Umweltrisiken.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04Umweltrisiken.Size = New System.Drawing.Size(944, 290)
        Me.grp04Umweltrisiken.TabIndex = 7
        Me.infoFrage04_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoFrage04_01.Image = CType(resources.GetObject("infoFrage04_01.Image"), System.Drawing.Image)
        Me.infoFrage04_01.Location = New System.Drawing.Point(532, 37)
        Me.infoFrage04_01.Margin = New System.Windows.Forms.Padding(0)
        Me.infoFrage04_01.Name = "infoFrage04_01"
        Me.infoFrage04_01.Size = New System.Drawing.Size(14, 14)
        Me.infoFrage04_01.TabIndex = 20
        Me.infoFrage04_01.TabStop = False
        Me.infoFrage04_01.Visible = False
        Me.lblFrage04_02a.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage04_02a.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage04_02a.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage04_02a.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage04_02a.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFrage04_02a.Location = New System.Drawing.Point(27, 139)
        Me.lblFrage04_02a.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage04_02a.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage04_02a.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage04_02a.Name = "lblFrage04_02a"
        Me.lblFrage04_02a.Size = New System.Drawing.Size(115, 14)
        Me.lblFrage04_02a.TabIndex = 4
        Me.lblFrage04_02a.Text = "Wenn ja: Welche?"
        Me.lblFrage04_03a.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage04_03a.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage04_03a.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage04_03a.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage04_03a.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFrage04_03a.Location = New System.Drawing.Point(27, 255)
        Me.lblFrage04_03a.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage04_03a.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage04_03a.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage04_03a.Name = "lblFrage04_03a"
        Me.lblFrage04_03a.Size = New System.Drawing.Size(115, 14)
        Me.lblFrage04_03a.TabIndex = 8
        Me.lblFrage04_03a.Text = "Wenn ja: Welche?"
        Me.lblFrage04_03.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage04_03.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage04_03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage04_03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage04_03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFrage04_03.Location = New System.Drawing.Point(17, 197)
        Me.lblFrage04_03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage04_03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage04_03.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage04_03.Name = "lblFrage04_03"
        Me.lblFrage04_03.Size = New System.Drawing.Size(387, 42)
        Me.lblFrage04_03.TabIndex = 6
        Me.lblFrage04_03.Text = "Gibt es oder gab es auf Ihrem Betriebsgrundstück stillgelegte Tanks oder Anlagen," & _
            " von denen eine Umweltgefährdung ausgegangen ist oder ausgehen könnte?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtFrage04_03a.EditValue = ""
        Me.txtFrage04_03a.Enabled = False
        Me.txtFrage04_03a.Fehlermeldung = Nothing
        Me.txtFrage04_03a.HideValueByDisabling = True
        Me.txtFrage04_03a.IsError = False
        Me.txtFrage04_03a.IsPflichtfeld = False
        Me.txtFrage04_03a.IsReadOnly = False
        Me.txtFrage04_03a.KillValueByDisabling = False
        Me.txtFrage04_03a.Location = New System.Drawing.Point(417, 250)
        Me.txtFrage04_03a.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFrage04_03a.Name = "txtFrage04_03a"
        Me.txtFrage04_03a.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage04_03a.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFrage04_03a.Properties.Appearance.Options.UseFont = True
        Me.txtFrage04_03a.Properties.Appearance.Options.UseForeColor = True
        Me.txtFrage04_03a.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFrage04_03a.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage04_03a.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFrage04_03a.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFrage04_03a.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFrage04_03a.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFrage04_03a.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFrage04_03a.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFrage04_03a.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage04_03a.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFrage04_03a.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFrage04_03a.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFrage04_03a.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFrage04_03a.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage04_03a.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFrage04_03a.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFrage04_03a.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFrage04_03a.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFrage04_03a.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFrage04_03a.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFrage04_03a.Properties.AutoHeight = False
        Me.txtFrage04_03a.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFrage04_03a.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFrage04_03a.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFrage04_03a.Properties.MaxLength = 80
        Me.txtFrage04_03a.Size = New System.Drawing.Size(488, 25)
        Me.txtFrage04_03a.TabIndex = 9
        Me.optFrage04_03.Location = New System.Drawing.Point(417, 192)
        Me.optFrage04_03.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optFrage04_03.Name = "optFrage04_03"
        Me.optFrage04_03.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFrage04_03.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_03.Properties.Appearance.Options.UseBackColor = True
        Me.optFrage04_03.Properties.Appearance.Options.UseFont = True
        Me.optFrage04_03.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_03.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFrage04_03.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_03.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFrage04_03.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_03.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFrage04_03.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFrage04_03.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFrage04_03.Size = New System.Drawing.Size(100, 25)
        Me.optFrage04_03.TabIndex = 7
        Me.lblFrage04_02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage04_02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage04_02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage04_02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage04_02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFrage04_02.Location = New System.Drawing.Point(17, 95)
        Me.lblFrage04_02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage04_02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage04_02.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage04_02.Name = "lblFrage04_02"
        Me.lblFrage04_02.Size = New System.Drawing.Size(387, 28)
        Me.lblFrage04_02.TabIndex = 2
        Me.lblFrage04_02.Text = "Sind Altlasten oder Vorschäden (Boden, Wasser oder Luft) vorhanden?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtFrage04_02a.EditValue = ""
        Me.txtFrage04_02a.Enabled = False
        Me.txtFrage04_02a.Fehlermeldung = Nothing
        Me.txtFrage04_02a.HideValueByDisabling = True
        Me.txtFrage04_02a.IsError = False
        Me.txtFrage04_02a.IsPflichtfeld = False
        Me.txtFrage04_02a.IsReadOnly = False
        Me.txtFrage04_02a.KillValueByDisabling = False
        Me.txtFrage04_02a.Location = New System.Drawing.Point(417, 134)
        Me.txtFrage04_02a.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFrage04_02a.Name = "txtFrage04_02a"
        Me.txtFrage04_02a.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage04_02a.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFrage04_02a.Properties.Appearance.Options.UseFont = True
        Me.txtFrage04_02a.Properties.Appearance.Options.UseForeColor = True
        Me.txtFrage04_02a.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFrage04_02a.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage04_02a.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFrage04_02a.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFrage04_02a.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFrage04_02a.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFrage04_02a.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFrage04_02a.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFrage04_02a.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage04_02a.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFrage04_02a.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFrage04_02a.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFrage04_02a.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFrage04_02a.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage04_02a.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFrage04_02a.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFrage04_02a.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFrage04_02a.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFrage04_02a.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFrage04_02a.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFrage04_02a.Properties.AutoHeight = False
        Me.txtFrage04_02a.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFrage04_02a.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFrage04_02a.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFrage04_02a.Properties.MaxLength = 80
        Me.txtFrage04_02a.Size = New System.Drawing.Size(488, 25)
        Me.txtFrage04_02a.TabIndex = 5
        Me.lblFrage04_01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage04_01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage04_01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage04_01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage04_01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFrage04_01.Location = New System.Drawing.Point(17, 37)
        Me.lblFrage04_01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage04_01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage04_01.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage04_01.Name = "lblFrage04_01"
        Me.lblFrage04_01.Size = New System.Drawing.Size(387, 42)
        Me.lblFrage04_01.TabIndex = 0
        Me.lblFrage04_01.Text = "Außer den gemäß Deckungskonzept mitversicherten Anlagen und den im folgenden genan" & _
            "nten Anlagen sind weitere umweltrelevante Anlagen vorhanden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.optFrage04_02.Location = New System.Drawing.Point(417, 90)
        Me.optFrage04_02.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.optFrage04_02.Name = "optFrage04_02"
        Me.optFrage04_02.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFrage04_02.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_02.Properties.Appearance.Options.UseBackColor = True
        Me.optFrage04_02.Properties.Appearance.Options.UseFont = True
        Me.optFrage04_02.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_02.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFrage04_02.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_02.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFrage04_02.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_02.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFrage04_02.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFrage04_02.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFrage04_02.Size = New System.Drawing.Size(100, 25)
        Me.optFrage04_02.TabIndex = 3
        Me.optFrage04_01.Location = New System.Drawing.Point(417, 32)
        Me.optFrage04_01.Name = "optFrage04_01"
        Me.optFrage04_01.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFrage04_01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_01.Properties.Appearance.Options.UseBackColor = True
        Me.optFrage04_01.Properties.Appearance.Options.UseFont = True
        Me.optFrage04_01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFrage04_01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_01.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFrage04_01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage04_01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFrage04_01.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFrage04_01.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFrage04_01.Size = New System.Drawing.Size(100, 25)
        Me.optFrage04_01.TabIndex = 1
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox3.TabIndex = 19
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        Me.grp03Produkthaftpflichtversicherung.AktivesPanel = True
        Me.grp03Produkthaftpflichtversicherung.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp03Produkthaftpflichtversicherung.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp03Produkthaftpflichtversicherung.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03Produkthaftpflichtversicherung.Appearance.Options.UseBackColor = True
        Me.grp03Produkthaftpflichtversicherung.Appearance.Options.UseBorderColor = True
        Me.grp03Produkthaftpflichtversicherung.Appearance.Options.UseFont = True
        Me.grp03Produkthaftpflichtversicherung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03Produkthaftpflichtversicherung.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp03Produkthaftpflichtversicherung.AppearanceCaption.Options.UseFont = True
        Me.grp03Produkthaftpflichtversicherung.AppearanceCaption.Options.UseForeColor = True
        Me.grp03Produkthaftpflichtversicherung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.lblFrage03_02a)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.perFrage03_02a3)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.GenLabelEUR2)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.lblFrage03_02a3)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.lblFrage03_02a2)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.txtFrage03_02a2)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.lblFrage03_02a1)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.memoFrage03_01a)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.txtFrage03_02a1)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.lblFrage03_02)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.optFrage03_02)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.lblFrage03_01a)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.lblFrage03_01)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.optFrage03_01)
        Me.grp03Produkthaftpflichtversicherung.Controls.Add(Me.PictureBox2)
        Me.grp03Produkthaftpflichtversicherung.FireScrollEventOnMouseWheel = True
        Me.grp03Produkthaftpflichtversicherung.Label = "Produkthaftpflichtversicherung"
        Me.grp03Produkthaftpflichtversicherung.Location = New System.Drawing.Point(0, 1126)
        Me.grp03Produkthaftpflichtversicherung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03Produkthaftpflichtversicherung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03Produkthaftpflichtversicherung.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03Produkthaftpflichtversicherung.Name = "grp03Produkthaftpflichtversicherung"
        Me.grp03Produkthaftpflichtversicherung.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03Produkthaftpflichtversicherung.Size = New System.Drawing.Size(944, 306)
        Me.grp03Produkthaftpflichtversicherung.TabIndex = 6
        Me.lblFrage03_02a.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage03_02a.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage03_02a.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage03_02a.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage03_02a.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFrage03_02a.Location = New System.Drawing.Point(27, 207)
        Me.lblFrage03_02a.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage03_02a.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage03_02a.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage03_02a.Name = "lblFrage03_02a"
        Me.lblFrage03_02a.Size = New System.Drawing.Size(58, 14)
        Me.lblFrage03_02a.TabIndex = 6
        Me.lblFrage03_02a.Text = "Wenn ja:"
        Me.perFrage03_02a3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perFrage03_02a3.EditValue = ""
        Me.perFrage03_02a3.Enabled = False
        Me.perFrage03_02a3.Fehlermeldung = Nothing
        Me.perFrage03_02a3.HideValueByDisabling = False
        Me.perFrage03_02a3.IsError = False
        Me.perFrage03_02a3.IsPflichtfeld = False
        Me.perFrage03_02a3.IsReadOnly = False
        Me.perFrage03_02a3.KillValueByDisabling = False
        Me.perFrage03_02a3.Location = New System.Drawing.Point(417, 266)
        Me.perFrage03_02a3.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perFrage03_02a3.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.perFrage03_02a3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perFrage03_02a3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perFrage03_02a3.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perFrage03_02a3.Name = "perFrage03_02a3"
        Me.perFrage03_02a3.NullByDisabled = True
        Me.perFrage03_02a3.NumericFormat = "n0"
        Me.perFrage03_02a3.Precision = 0
        Me.perFrage03_02a3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]

    End Sub

End Class

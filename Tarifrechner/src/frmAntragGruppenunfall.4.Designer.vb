Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragGruppenunfall))
        Me.pg00Modell.Controls.Add(Me.grpModell1)
        Me.pg00Modell.Name = "pg00Modell"
        Me.pg00Modell.Size = New System.Drawing.Size(989, 619)
        Me.pg00Modell.Text = "Modellauswahl"
        '
        'GenGroupBox8
        '
        Me.GenGroupBox8.AktivesPanel = False
        Me.GenGroupBox8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenGroupBox8.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GenGroupBox8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox8.Appearance.Options.UseBackColor = True
        Me.GenGroupBox8.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox8.Appearance.Options.UseFont = True
        Me.GenGroupBox8.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox8.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenGroupBox8.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox8.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GenGroupBox8.Controls.Add(Me.lblModell4gewählt)
        Me.GenGroupBox8.Controls.Add(Me.cmdModell4)
        Me.GenGroupBox8.Controls.Add(Me.GenLabel27)
        Me.GenGroupBox8.Label = "Gruppen-Unfallversicherung für Bauhelfer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.GenGroupBox8.Location = New System.Drawing.Point(8, 335)
        Me.GenGroupBox8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox8.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox8.Name = "GenGroupBox8"
        Me.GenGroupBox8.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox8.Size = New System.Drawing.Size(977, 100)
        Me.GenGroupBox8.TabIndex = 1
        '
        'lblModell4gewählt
        '
        Me.lblModell4gewählt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell4gewählt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell4gewählt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell4gewählt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblModell4gewählt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModell4gewählt.Location = New System.Drawing.Point(869, 69)
        Me.lblModell4gewählt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell4gewählt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell4gewählt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell4gewählt.Name = "lblModell4gewählt"
        Me.lblModell4gewählt.Size = New System.Drawing.Size(96, 16)
        Me.lblModell4gewählt.TabIndex = 3
        Me.lblModell4gewählt.Text = "ausgewählt"
        Me.lblModell4gewählt.Visible = False
        '
        'cmdModell4
        '
        Me.cmdModell4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdModell4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.cmdModell4.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModell4.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdModell4.Appearance.Options.UseBackColor = True
        Me.cmdModell4.Appearance.Options.UseFont = True
        Me.cmdModell4.Appearance.Options.UseForeColor = True
        Me.cmdModell4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdModell4.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdModell4.Location = New System.Drawing.Point(869, 63)
        Me.cmdModell4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdModell4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdModell4.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdModell4.Name = "cmdModell4"
        Me.cmdModell4.Size = New System.Drawing.Size(96, 25)
        Me.cmdModell4.TabIndex = 2
        Me.cmdModell4.Text = "Auswählen"
        '
        'GenLabel27
        '
        Me.GenLabel27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel27.Location = New System.Drawing.Point(17, 33)
        Me.GenLabel27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel27.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel27.Name = "GenLabel27"
        Me.GenLabel27.Size = New System.Drawing.Size(732, 42)
        Me.GenLabel27.TabIndex = 1
        Me.GenLabel27.Text = "Gruppenunfallversicherung für private Bauhelfer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'grpModell3
        '
        Me.grpModell3.AktivesPanel = False
        Me.grpModell3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpModell3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpModell3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell3.Appearance.Options.UseBackColor = True
        Me.grpModell3.Appearance.Options.UseBorderColor = True
        Me.grpModell3.Appearance.Options.UseFont = True
        Me.grpModell3.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpModell3.AppearanceCaption.Options.UseFont = True
        Me.grpModell3.AppearanceCaption.Options.UseForeColor = True
        Me.grpModell3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpModell3.Controls.Add(Me.lblModell3gewählt)
        Me.grpModell3.Controls.Add(Me.cmdModell3)
        Me.grpModell3.Controls.Add(Me.lblModell3)
        Me.grpModell3.Label = "Gruppen-Unfallversicherung für Vereine ohne Sportbetrieb"
        Me.grpModell3.Location = New System.Drawing.Point(7, 225)
        Me.grpModell3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpModell3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpModell3.Margin = New System.Windows.Forms.Padding(5)
        Me.grpModell3.Name = "grpModell3"
        Me.grpModell3.Padding = New System.Windows.Forms.Padding(5)
        Me.grpModell3.Size = New System.Drawing.Size(977, 100)
        Me.grpModell3.TabIndex = 0
        '
        'lblModell3gewählt
        '
        Me.lblModell3gewählt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell3gewählt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell3gewählt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell3gewählt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblModell3gewählt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModell3gewählt.Location = New System.Drawing.Point(869, 69)
        Me.lblModell3gewählt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell3gewählt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell3gewählt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell3gewählt.Name = "lblModell3gewählt"
        Me.lblModell3gewählt.Size = New System.Drawing.Size(96, 16)
        Me.lblModell3gewählt.TabIndex = 3
        Me.lblModell3gewählt.Text = "ausgewählt"
        Me.lblModell3gewählt.Visible = False
        '
        'cmdModell3
        '
        Me.cmdModell3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdModell3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.cmdModell3.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModell3.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdModell3.Appearance.Options.UseBackColor = True
        Me.cmdModell3.Appearance.Options.UseFont = True
        Me.cmdModell3.Appearance.Options.UseForeColor = True
        Me.cmdModell3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdModell3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdModell3.Location = New System.Drawing.Point(869, 63)
        Me.cmdModell3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdModell3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdModell3.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdModell3.Name = "cmdModell3"
        Me.cmdModell3.Size = New System.Drawing.Size(96, 25)
        Me.cmdModell3.TabIndex = 2
        Me.cmdModell3.Text = "Auswählen"
        '
        'lblModell3
        '
        Me.lblModell3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblModell3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModell3.Location = New System.Drawing.Point(17, 33)
        Me.lblModell3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell3.Name = "lblModell3"
        Me.lblModell3.Size = New System.Drawing.Size(732, 42)
        Me.lblModell3.TabIndex = 1
        Me.lblModell3.Text = resources.GetString("lblModell3.Text")
        '
        'grpModell2
        '
        Me.grpModell2.AktivesPanel = False
        Me.grpModell2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpModell2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpModell2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell2.Appearance.Options.UseBackColor = True
        Me.grpModell2.Appearance.Options.UseBorderColor = True
        Me.grpModell2.Appearance.Options.UseFont = True
        Me.grpModell2.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell2.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpModell2.AppearanceCaption.Options.UseFont = True
        Me.grpModell2.AppearanceCaption.Options.UseForeColor = True
        Me.grpModell2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpModell2.Controls.Add(Me.lblModell2gewählt)
        Me.grpModell2.Controls.Add(Me.cmdModell2)
        Me.grpModell2.Controls.Add(Me.lblModell2)
        Me.grpModell2.Label = "Gruppen-Unfallversicherung für Vereine mit Sportbetrieb"
        Me.grpModell2.Location = New System.Drawing.Point(7, 115)
        Me.grpModell2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpModell2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpModell2.Margin = New System.Windows.Forms.Padding(5)
        Me.grpModell2.Name = "grpModell2"
        Me.grpModell2.Padding = New System.Windows.Forms.Padding(5)
        Me.grpModell2.Size = New System.Drawing.Size(977, 100)
        Me.grpModell2.TabIndex = 0
        '
        'lblModell2gewählt
        '
        Me.lblModell2gewählt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell2gewählt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell2gewählt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell2gewählt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblModell2gewählt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModell2gewählt.Location = New System.Drawing.Point(869, 69)
        Me.lblModell2gewählt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell2gewählt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell2gewählt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell2gewählt.Name = "lblModell2gewählt"
        Me.lblModell2gewählt.Size = New System.Drawing.Size(96, 16)
        Me.lblModell2gewählt.TabIndex = 3
        Me.lblModell2gewählt.Text = "ausgewählt"
        Me.lblModell2gewählt.Visible = False
        '
        'cmdModell2
        '
        Me.cmdModell2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdModell2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.cmdModell2.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModell2.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdModell2.Appearance.Options.UseBackColor = True
        Me.cmdModell2.Appearance.Options.UseFont = True
        Me.cmdModell2.Appearance.Options.UseForeColor = True
        Me.cmdModell2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdModell2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdModell2.Location = New System.Drawing.Point(869, 63)
        Me.cmdModell2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdModell2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdModell2.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdModell2.Name = "cmdModell2"
        Me.cmdModell2.Size = New System.Drawing.Size(96, 25)
        Me.cmdModell2.TabIndex = 2
        Me.cmdModell2.Text = "Auswählen"
        '
        'lblModell2
        '
        Me.lblModell2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblModell2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModell2.Location = New System.Drawing.Point(17, 33)
        Me.lblModell2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell2.Name = "lblModell2"
        Me.lblModell2.Size = New System.Drawing.Size(704, 52)
        Me.lblModell2.TabIndex = 1
        Me.lblModell2.Text = "Alle aktiven und passiven Mitglieder von Sportvereinen, Karnevalsvereinen, Musikka" & _
            "pellen, Spielmannszügen, Prinzengarden, Laienspielgruppen und dgl. "
        '
        'grpModell1
        '
        Me.grpModell1.AktivesPanel = False
        Me.grpModell1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpModell1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpModell1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell1.Appearance.Options.UseBackColor = True
        Me.grpModell1.Appearance.Options.UseBorderColor = True
        Me.grpModell1.Appearance.Options.UseFont = True
        Me.grpModell1.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpModell1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpModell1.AppearanceCaption.Options.UseFont = True
        Me.grpModell1.AppearanceCaption.Options.UseForeColor = True
        Me.grpModell1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpModell1.Controls.Add(Me.lblModell1gewählt)
        Me.grpModell1.Controls.Add(Me.cmdModell1)
        Me.grpModell1.Controls.Add(Me.lblModell1)
        Me.grpModell1.Label = "Gruppen-Unfallversicherung für Betriebe"
        Me.grpModell1.Location = New System.Drawing.Point(7, 5)
        Me.grpModell1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpModell1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpModell1.Margin = New System.Windows.Forms.Padding(5)
        Me.grpModell1.Name = "grpModell1"
        Me.grpModell1.Padding = New System.Windows.Forms.Padding(5)
        Me.grpModell1.Size = New System.Drawing.Size(977, 100)
        Me.grpModell1.TabIndex = 0
        '
        'lblModell1gewählt
        '
        Me.lblModell1gewählt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell1gewählt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell1gewählt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell1gewählt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblModell1gewählt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModell1gewählt.Location = New System.Drawing.Point(869, 69)
        Me.lblModell1gewählt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell1gewählt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell1gewählt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell1gewählt.Name = "lblModell1gewählt"
        Me.lblModell1gewählt.Size = New System.Drawing.Size(96, 16)
        Me.lblModell1gewählt.TabIndex = 3
        Me.lblModell1gewählt.Text = "ausgewählt"
        Me.lblModell1gewählt.Visible = False
        '
        'cmdModell1
        '
        Me.cmdModell1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdModell1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.cmdModell1.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModell1.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdModell1.Appearance.Options.UseBackColor = True
        Me.cmdModell1.Appearance.Options.UseFont = True
        Me.cmdModell1.Appearance.Options.UseForeColor = True
        Me.cmdModell1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdModell1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdModell1.Location = New System.Drawing.Point(869, 63)
        Me.cmdModell1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdModell1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdModell1.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdModell1.Name = "cmdModell1"
        Me.cmdModell1.Size = New System.Drawing.Size(96, 25)
        Me.cmdModell1.TabIndex = 2
        Me.cmdModell1.Text = "Auswählen"
        '
        'lblModell1
        '
        Me.lblModell1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblModell1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblModell1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModell1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblModell1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModell1.Location = New System.Drawing.Point(17, 33)
        Me.lblModell1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblModell1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModell1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblModell1.Name = "lblModell1"
        Me.lblModell1.Size = New System.Drawing.Size(596, 42)
        Me.lblModell1.TabIndex = 1
        Me.lblModell1.Text = "Nur möglich für im Betrieb tätige Mitarbeiter, nicht jedoch für freiberufliche Mit" & _
            "arbeiter."
        '
        'pg01KalkulationSportverein
        '
        Me.pg01KalkulationSportverein.Controls.Add(Me.objTabKalkulationSportvereine)
        Me.pg01KalkulationSportverein.Controls.Add(Me.GenGroupBox1)
        Me.pg01KalkulationSportverein.Controls.Add(Me.GenGroupBox2)
        Me.pg01KalkulationSportverein.Name = "pg01KalkulationSportverein"
        Me.pg01KalkulationSportverein.PageEnabled = False
        Me.pg01KalkulationSportverein.Size = New System.Drawing.Size(989, 619)
        Me.pg01KalkulationSportverein.Text = "Kalkulation (Sportverein)"
        '
        'objTabKalkulationSportvereine
        '
        Me.objTabKalkulationSportvereine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objTabKalkulationSportvereine.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulationSportvereine.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.objTabKalkulationSportvereine.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationSportvereine.Appearance.Options.UseBackColor = True
        Me.objTabKalkulationSportvereine.Appearance.Options.UseBorderColor = True
        Me.objTabKalkulationSportvereine.Appearance.Options.UseFont = True
        Me.objTabKalkulationSportvereine.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationSportvereine.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objTabKalkulationSportvereine.AppearancePage.Header.Options.UseFont = True
        Me.objTabKalkulationSportvereine.AppearancePage.Header.Options.UseForeColor = True
        Me.objTabKalkulationSportvereine.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationSportvereine.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.objTabKalkulationSportvereine.AppearancePage.HeaderActive.Options.UseFont = True
        Me.objTabKalkulationSportvereine.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.objTabKalkulationSportvereine.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationSportvereine.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.objTabKalkulationSportvereine.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.objTabKalkulationSportvereine.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.objTabKalkulationSportvereine.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationSportvereine.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.objTabKalkulationSportvereine.AppearancePage.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulationSportvereine.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationSportvereine.AppearancePage.PageClient.Options.UseBackColor = True
        Me.objTabKalkulationSportvereine.AppearancePage.PageClient.Options.UseFont = True
        Me.objTabKalkulationSportvereine.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.objTabKalkulationSportvereine.Location = New System.Drawing.Point(5, 84)
        Me.objTabKalkulationSportvereine.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.objTabKalkulationSportvereine.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objTabKalkulationSportvereine.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabKalkulationSportvereine.Name = "objTabKalkulationSportvereine"
        Me.objTabKalkulationSportvereine.SelectedTabPage = Me.page11Risiken
        Me.objTabKalkulationSportvereine.Size = New System.Drawing.Size(979, 539)
        Me.objTabKalkulationSportvereine.TabIndex = 14
        Me.objTabKalkulationSportvereine.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.page11Risiken, Me.page12Leistungsumfang, Me.page13Leistungsumfang, Me.page14Beitragsermittlung})
        Me.objTabKalkulationSportvereine.TabStop = False
        '
        'page11Risiken
        '
        Me.page11Risiken.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.page11Risiken.Appearance.PageClient.Options.UseBackColor = True
        Me.page11Risiken.AutoScroll = True
        Me.page11Risiken.Controls.Add(Me.objGUVSportvereine)
        Me.page11Risiken.Name = "page11Risiken"
        Me.page11Risiken.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.page11Risiken.Size = New System.Drawing.Size(974, 504)
        Me.page11Risiken.Text = "Gruppen"
        '
        'objGUVSportvereine
        '
        Me.objGUVSportvereine.AutoSize = True
        Me.objGUVSportvereine.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objGUVSportvereine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGUVSportvereine.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGUVSportvereine.Location = New System.Drawing.Point(0, 3)
        Me.objGUVSportvereine.Name = "objGUVSportvereine"
        Me.objGUVSportvereine.Size = New System.Drawing.Size(949, 679)
        Me.objGUVSportvereine.TabIndex = 0
        '
        'page12Leistungsumfang
        '
        Me.page12Leistungsumfang.AutoScroll = True
        Me.page12Leistungsumfang.Controls.Add(Me.cmd12Auf)
        Me.page12Leistungsumfang.Controls.Add(Me.cmd12Zu)
        Me.page12Leistungsumfang.Name = "page12Leistungsumfang"
        Me.page12Leistungsumfang.PageEnabled = False
        Me.page12Leistungsumfang.Size = New System.Drawing.Size(974, 504)
        Me.page12Leistungsumfang.Text = "Leistungsumfang (Organe und Mitglieder)"
        '
        'cmd12Auf
        '
        Me.cmd12Auf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd12Auf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmd12Auf.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmd12Auf.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmd12Auf.Appearance.Options.UseBackColor = True
        Me.cmd12Auf.Appearance.Options.UseFont = True
        Me.cmd12Auf.Appearance.Options.UseForeColor = True
        Me.cmd12Auf.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd12Auf.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd12Auf.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmd12Auf.Location = New System.Drawing.Point(570, 5)
        Me.cmd12Auf.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmd12Auf.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd12Auf.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmd12Auf.Name = "cmd12Auf"
        Me.cmd12Auf.Size = New System.Drawing.Size(173, 20)
        Me.cmd12Auf.TabIndex = 15
        Me.cmd12Auf.Text = "Alle Gruppen aufklappen"
        '
        'cmd12Zu
        '
        Me.cmd12Zu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd12Zu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmd12Zu.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmd12Zu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmd12Zu.Appearance.Options.UseBackColor = True
        Me.cmd12Zu.Appearance.Options.UseFont = True
        Me.cmd12Zu.Appearance.Options.UseForeColor = True
        Me.cmd12Zu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd12Zu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd12Zu.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmd12Zu.Location = New System.Drawing.Point(753, 5)
        Me.cmd12Zu.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmd12Zu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd12Zu.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmd12Zu.Name = "cmd12Zu"
        Me.cmd12Zu.Size = New System.Drawing.Size(170, 20)
        Me.cmd12Zu.TabIndex = 14
        Me.cmd12Zu.Text = "Alle Gruppen zuklappen"
        '
        'page13Leistungsumfang
        '
        Me.page13Leistungsumfang.Controls.Add(Me.cmd13Auf)
        Me.page13Leistungsumfang.Controls.Add(Me.cmd13Zu)
        Me.page13Leistungsumfang.Name = "page13Leistungsumfang"
        Me.page13Leistungsumfang.PageEnabled = False
        Me.page13Leistungsumfang.PageVisible = False
        Me.page13Leistungsumfang.Size = New System.Drawing.Size(974, 504)
        Me.page13Leistungsumfang.Text = "Leistungsumfang (Mitarbeiter)"
        '
        'cmd13Auf
        '
        Me.cmd13Auf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd13Auf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmd13Auf.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmd13Auf.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmd13Auf.Appearance.Options.UseBackColor = True
        Me.cmd13Auf.Appearance.Options.UseFont = True
        Me.cmd13Auf.Appearance.Options.UseForeColor = True
        Me.cmd13Auf.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd13Auf.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd13Auf.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmd13Auf.Location = New System.Drawing.Point(570, 5)
        Me.cmd13Auf.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmd13Auf.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd13Auf.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmd13Auf.Name = "cmd13Auf"
        Me.cmd13Auf.Size = New System.Drawing.Size(173, 20)
        Me.cmd13Auf.TabIndex = 17
        Me.cmd13Auf.Text = "Alle Gruppen aufklappen"
        '
        'cmd13Zu
        '
        Me.cmd13Zu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd13Zu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmd13Zu.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmd13Zu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmd13Zu.Appearance.Options.UseBackColor = True
        Me.cmd13Zu.Appearance.Options.UseFont = True
        Me.cmd13Zu.Appearance.Options.UseForeColor = True
        Me.cmd13Zu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd13Zu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd13Zu.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmd13Zu.Location = New System.Drawing.Point(753, 5)
        Me.cmd13Zu.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmd13Zu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd13Zu.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmd13Zu.Name = "cmd13Zu"
        Me.cmd13Zu.Size = New System.Drawing.Size(170, 20)
        Me.cmd13Zu.TabIndex = 16
        Me.cmd13Zu.Text = "Alle Gruppen zuklappen"
        '
        'page14Beitragsermittlung
        '
        Me.page14Beitragsermittlung.Controls.Add(Me.GenGroupBox6)
        Me.page14Beitragsermittlung.Name = "page14Beitragsermittlung"
        Me.page14Beitragsermittlung.Size = New System.Drawing.Size(974, 504)
        Me.page14Beitragsermittlung.Text = "Beitragsermittlung"
        '
        'GenGroupBox6
        '
        Me.GenGroupBox6.AktivesPanel = True
        Me.GenGroupBox6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenGroupBox6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GenGroupBox6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox6.Appearance.Options.UseBackColor = True
        Me.GenGroupBox6.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox6.Appearance.Options.UseFont = True
        Me.GenGroupBox6.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenGroupBox6.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenGroupBox6.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox6.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GenGroupBox6.Controls.Add(Me.GenLabel12)
        Me.GenGroupBox6.Controls.Add(Me.curBruttojahresbeitragSV)
        Me.GenGroupBox6.Controls.Add(Me.GenLabelEUR3)
        Me.GenGroupBox6.Controls.Add(Me.GenLabel13)
        Me.GenGroupBox6.Controls.Add(Me.curNettojahresbeitragSV)
        Me.GenGroupBox6.Controls.Add(Me.GenLabelEUR10)
        Me.GenGroupBox6.Controls.Add(Me.GenLabel14)
        Me.GenGroupBox6.Controls.Add(Me.perDauernachlassSV)
        Me.GenGroupBox6.Controls.Add(Me.GenLabelEUR11)
        Me.GenGroupBox6.Controls.Add(Me.GenLabel15)
        Me.GenGroupBox6.Controls.Add(Me.perSondernachlassSV)
        Me.GenGroupBox6.Controls.Add(Me.GenLabelEUR12)
        Me.GenGroupBox6.Controls.Add(Me.GenLabel16)
        Me.GenGroupBox6.Controls.Add(Me.perRisikozuschlagSV)
        Me.GenGroupBox6.Controls.Add(Me.GenLabelEUR13)
        Me.GenGroupBox6.Controls.Add(Me.GenLabel17)
        Me.GenGroupBox6.Controls.Add(Me.curBeitragssummeSV)
        Me.GenGroupBox6.Controls.Add(Me.GenLabelEUR14)
        Me.GenGroupBox6.Controls.Add(Me.GenLabel18)
        Me.GenGroupBox6.Controls.Add(Me.intAnzPersonenSV)
        Me.GenGroupBox6.Label = "Beitragsermittlung"
        Me.GenGroupBox6.Location = New System.Drawing.Point(1, 5)
        Me.GenGroupBox6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox6.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox6.Name = "GenGroupBox6"
        Me.GenGroupBox6.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox6.Size = New System.Drawing.Size(968, 299)
        Me.GenGroupBox6.TabIndex = 3
        '
        'GenLabel12
        '
        Me.GenLabel12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel12.Location = New System.Drawing.Point(17, 260)
        Me.GenLabel12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel12.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel12.Name = "GenLabel12"
        Me.GenLabel12.Size = New System.Drawing.Size(124, 14)
        Me.GenLabel12.TabIndex = 39
        Me.GenLabel12.Text = "Bruttojahresbeitrag"
        '
        'curBruttojahresbeitragSV
        '
        Me.curBruttojahresbeitragSV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttojahresbeitragSV.EditValue = ""
        Me.curBruttojahresbeitragSV.Fehlermeldung = Nothing
        Me.curBruttojahresbeitragSV.HideValueByDisabling = False
        Me.curBruttojahresbeitragSV.IsError = False
        Me.curBruttojahresbeitragSV.IsPflichtfeld = False
        Me.curBruttojahresbeitragSV.IsReadOnly = True
        Me.curBruttojahresbeitragSV.KillValueByDisabling = True
        Me.curBruttojahresbeitragSV.Location = New System.Drawing.Point(231, 256)
        Me.curBruttojahresbeitragSV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttojahresbeitragSV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttojahresbeitragSV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttojahresbeitragSV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttojahresbeitragSV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttojahresbeitragSV.Name = "curBruttojahresbeitragSV"
        Me.curBruttojahresbeitragSV.NullByDisabled = True
        Me.curBruttojahresbeitragSV.NumericFormat = "n2"
        Me.curBruttojahresbeitragSV.Precision = 2
        Me.curBruttojahresbeitragSV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttojahresbeitragSV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttojahresbeitragSV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttojahresbeitragSV.Properties.Appearance.Options.UseFont = True
        Me.curBruttojahresbeitragSV.Properties.Appearance.Options.UseForeColor = True
    End Sub

End Class

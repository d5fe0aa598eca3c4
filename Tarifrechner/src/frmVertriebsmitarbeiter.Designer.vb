Partial Class frmVertriebsmitarbeiter
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVertriebsmitarbeiter))
        Me.objSplitter = New DevExpress.XtraEditors.SplitContainerControl()
        Me.objTreeList = New DevExpress.XtraTreeList.TreeList()
        Me.cmdDel = New Tarifrechner.genCommandPrioA()
        Me.cmdAdd = New Tarifrechner.genCommandPrioA()
        Me.objGroupMitarbeiter = New Tarifrechner.genGroupBox()
        Me.txtMobil = New Tarifrechner.genTextEdit()
        Me.lblMobil = New DevExpress.XtraEditors.LabelControl()
        Me.txtInternet = New Tarifrechner.genTextEdit()
        Me.lblInternet = New DevExpress.XtraEditors.LabelControl()
        Me.txtAnschrift3 = New Tarifrechner.genTextEdit()
        Me.lblAnschrift3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAnschrift2 = New Tarifrechner.genTextEdit()
        Me.lblAnschrift2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAnschrift1 = New Tarifrechner.genTextEdit()
        Me.lblAnschrift1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSystemuser = New Tarifrechner.genTextEdit()
        Me.lblSystemuser = New DevExpress.XtraEditors.LabelControl()
        Me.txtEMail = New Tarifrechner.genTextEdit()
        Me.lblEMail = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelefax = New Tarifrechner.genTextEdit()
        Me.lblTelefax = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelefon = New Tarifrechner.genTextEdit()
        Me.lblTelefon = New DevExpress.XtraEditors.LabelControl()
        Me.txtVorname = New Tarifrechner.genTextEdit()
        Me.lblVorname = New DevExpress.XtraEditors.LabelControl()
        Me.txtName = New Tarifrechner.genTextEdit()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.objGroupOrganisation = New Tarifrechner.genGroupBox()
        Me.txtVermittler = New Tarifrechner.genTextEdit()
        Me.txtAgentur = New Tarifrechner.genTextEdit()
        Me.lblAgentur = New DevExpress.XtraEditors.LabelControl()
        Me.txtKooperationspartner = New Tarifrechner.genTextEdit()
        Me.lblKooperationspartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtVDBezirk = New Tarifrechner.genTextEdit()
        Me.lblVDBezirk = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New Tarifrechner.genTextEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblVertrieb = New DevExpress.XtraEditors.LabelControl()
        Me.lblVermittler = New DevExpress.XtraEditors.LabelControl()
        Me.optVertrieb = New Tarifrechner.genOptionBox()
        Me.objBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.mnuDatei = New DevExpress.XtraBars.BarSubItem()
        Me.cmdImport = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExport = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.cmdFirst = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cmdPrevious = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cmdNext = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cmdLast = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cmdNew = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cmdDelete = New DevExpress.XtraBars.BarLargeButtonItem()
        CType(Me.objSplitter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objSplitter.SuspendLayout()
        CType(Me.objTreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objGroupMitarbeiter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objGroupMitarbeiter.SuspendLayout()
        CType(Me.txtMobil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInternet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnschrift3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnschrift2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnschrift1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSystemuser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVorname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objGroupOrganisation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objGroupOrganisation.SuspendLayout()
        CType(Me.txtVermittler.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgentur.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKooperationspartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVDBezirk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optVertrieb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objSplitter
        '
        Me.objSplitter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objSplitter.Location = New System.Drawing.Point(0, 22)
        Me.objSplitter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objSplitter.Name = "objSplitter"
        '
        'objSplitter.Panel1
        '
        Me.objSplitter.Panel1.Controls.Add(Me.objTreeList)
        Me.objSplitter.Panel1.Text = "Panel1"
        '
        'objSplitter.Panel2
        '
        Me.objSplitter.Panel2.AutoScroll = True
        Me.objSplitter.Panel2.Controls.Add(Me.cmdDel)
        Me.objSplitter.Panel2.Controls.Add(Me.cmdAdd)
        Me.objSplitter.Panel2.Controls.Add(Me.objGroupMitarbeiter)
        Me.objSplitter.Panel2.Controls.Add(Me.objGroupOrganisation)
        Me.objSplitter.Panel2.Text = "Panel2"
        Me.objSplitter.Size = New System.Drawing.Size(1006, 572)
        Me.objSplitter.SplitterPosition = 283
        Me.objSplitter.TabIndex = 0
        Me.objSplitter.Text = "SplitContainerControl1"
        '
        'objTreeList
        '
        Me.objTreeList.Appearance.EvenRow.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTreeList.Appearance.EvenRow.Options.UseFont = True
        Me.objTreeList.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objTreeList.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTreeList.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.objTreeList.Appearance.HeaderPanel.Options.UseFont = True
        Me.objTreeList.Appearance.OddRow.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTreeList.Appearance.OddRow.Options.UseFont = True
        Me.objTreeList.Appearance.SelectedRow.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTreeList.Appearance.SelectedRow.Options.UseFont = True
        Me.objTreeList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objTreeList.Location = New System.Drawing.Point(0, 0)
        Me.objTreeList.LookAndFeel.SkinName = "RentadorSkin"
        Me.objTreeList.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objTreeList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objTreeList.Name = "objTreeList"
        Me.objTreeList.OptionsBehavior.Editable = False
        Me.objTreeList.OptionsView.EnableAppearanceEvenRow = True
        Me.objTreeList.OptionsView.EnableAppearanceOddRow = True
        Me.objTreeList.OptionsView.ShowRoot = False
        Me.objTreeList.Size = New System.Drawing.Size(283, 572)
        Me.objTreeList.TabIndex = 0
        '
        'cmdDel
        '
        Me.cmdDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdDel.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdDel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdDel.Appearance.Options.UseBackColor = True
        Me.cmdDel.Appearance.Options.UseFont = True
        Me.cmdDel.Appearance.Options.UseForeColor = True
        Me.cmdDel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdDel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdDel.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdDel.Location = New System.Drawing.Point(517, 9)
        Me.cmdDel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdDel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdDel.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(198, 20)
        Me.cmdDel.TabIndex = 10
        Me.cmdDel.Text = "Vertriebsmitarbeiter löschen"
        '
        'cmdAdd
        '
        Me.cmdAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAdd.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdAdd.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAdd.Appearance.Options.UseBackColor = True
        Me.cmdAdd.Appearance.Options.UseFont = True
        Me.cmdAdd.Appearance.Options.UseForeColor = True
        Me.cmdAdd.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAdd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAdd.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAdd.Location = New System.Drawing.Point(300, 9)
        Me.cmdAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAdd.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAdd.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(207, 20)
        Me.cmdAdd.TabIndex = 9
        Me.cmdAdd.Text = "Vertriebsmitarbeiter erfassen"
        '
        'objGroupMitarbeiter
        '
        Me.objGroupMitarbeiter.AktivesPanel = False
        Me.objGroupMitarbeiter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objGroupMitarbeiter.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGroupMitarbeiter.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.objGroupMitarbeiter.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objGroupMitarbeiter.Appearance.Options.UseBackColor = True
        Me.objGroupMitarbeiter.Appearance.Options.UseBorderColor = True
        Me.objGroupMitarbeiter.Appearance.Options.UseFont = True
        Me.objGroupMitarbeiter.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objGroupMitarbeiter.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objGroupMitarbeiter.AppearanceCaption.Options.UseFont = True
        Me.objGroupMitarbeiter.AppearanceCaption.Options.UseForeColor = True
        Me.objGroupMitarbeiter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.objGroupMitarbeiter.Controls.Add(Me.txtMobil)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblMobil)
        Me.objGroupMitarbeiter.Controls.Add(Me.txtInternet)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblInternet)
        Me.objGroupMitarbeiter.Controls.Add(Me.txtAnschrift3)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblAnschrift3)
        Me.objGroupMitarbeiter.Controls.Add(Me.txtAnschrift2)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblAnschrift2)
        Me.objGroupMitarbeiter.Controls.Add(Me.txtAnschrift1)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblAnschrift1)
        Me.objGroupMitarbeiter.Controls.Add(Me.txtSystemuser)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblSystemuser)
        Me.objGroupMitarbeiter.Controls.Add(Me.txtEMail)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblEMail)
        Me.objGroupMitarbeiter.Controls.Add(Me.txtTelefax)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblTelefax)
        Me.objGroupMitarbeiter.Controls.Add(Me.txtTelefon)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblTelefon)
        Me.objGroupMitarbeiter.Controls.Add(Me.txtVorname)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblVorname)
        Me.objGroupMitarbeiter.Controls.Add(Me.txtName)
        Me.objGroupMitarbeiter.Controls.Add(Me.lblName)
        Me.objGroupMitarbeiter.Label = "Vertriebsmitarbeiter"
        Me.objGroupMitarbeiter.Location = New System.Drawing.Point(1, 38)
        Me.objGroupMitarbeiter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.objGroupMitarbeiter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objGroupMitarbeiter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGroupMitarbeiter.Name = "objGroupMitarbeiter"
        Me.objGroupMitarbeiter.Padding = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.objGroupMitarbeiter.Size = New System.Drawing.Size(714, 350)
        Me.objGroupMitarbeiter.TabIndex = 0
        '
        'txtMobil
        '
        Me.txtMobil.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMobil.Fehlermeldung = Nothing
        Me.txtMobil.HideValueByDisabling = True
        Me.txtMobil.IsError = False
        Me.txtMobil.IsPflichtfeld = False
        Me.txtMobil.IsReadOnly = False
        Me.txtMobil.KillValueByDisabling = False
        Me.txtMobil.Location = New System.Drawing.Point(190, 129)
        Me.txtMobil.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMobil.Name = "txtMobil"
        Me.txtMobil.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtMobil.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtMobil.Properties.Appearance.Options.UseFont = True
        Me.txtMobil.Properties.Appearance.Options.UseForeColor = True
        Me.txtMobil.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtMobil.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtMobil.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtMobil.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtMobil.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtMobil.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtMobil.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtMobil.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtMobil.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtMobil.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtMobil.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtMobil.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtMobil.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtMobil.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtMobil.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtMobil.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtMobil.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtMobil.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtMobil.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtMobil.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtMobil.Properties.AutoHeight = False
        Me.txtMobil.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtMobil.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtMobil.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMobil.Size = New System.Drawing.Size(513, 25)
        Me.txtMobil.TabIndex = 9
        '
        'lblMobil
        '
        Me.lblMobil.Location = New System.Drawing.Point(13, 132)
        Me.lblMobil.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblMobil.Name = "lblMobil"
        Me.lblMobil.Size = New System.Drawing.Size(24, 13)
        Me.lblMobil.TabIndex = 8
        Me.lblMobil.Text = "Mobil"
        '
        'txtInternet
        '
        Me.txtInternet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInternet.Fehlermeldung = Nothing
        Me.txtInternet.HideValueByDisabling = True
        Me.txtInternet.IsError = False
        Me.txtInternet.IsPflichtfeld = False
        Me.txtInternet.IsReadOnly = False
        Me.txtInternet.KillValueByDisabling = False
        Me.txtInternet.Location = New System.Drawing.Point(190, 313)
        Me.txtInternet.Margin = New System.Windows.Forms.Padding(3, 9, 3, 4)
        Me.txtInternet.Name = "txtInternet"
        Me.txtInternet.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtInternet.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtInternet.Properties.Appearance.Options.UseFont = True
        Me.txtInternet.Properties.Appearance.Options.UseForeColor = True
        Me.txtInternet.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtInternet.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtInternet.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtInternet.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtInternet.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtInternet.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtInternet.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtInternet.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtInternet.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtInternet.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtInternet.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtInternet.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtInternet.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtInternet.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtInternet.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtInternet.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtInternet.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtInternet.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtInternet.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtInternet.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtInternet.Properties.AutoHeight = False
        Me.txtInternet.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtInternet.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtInternet.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtInternet.Size = New System.Drawing.Size(513, 25)
        Me.txtInternet.TabIndex = 21
        '
        'lblInternet
        '
        Me.lblInternet.Location = New System.Drawing.Point(13, 317)
        Me.lblInternet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblInternet.Name = "lblInternet"
        Me.lblInternet.Size = New System.Drawing.Size(78, 13)
        Me.lblInternet.TabIndex = 20
        Me.lblInternet.Text = "Internetpräsenz"
        '
        'txtAnschrift3
        '
        Me.txtAnschrift3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnschrift3.Fehlermeldung = Nothing
        Me.txtAnschrift3.HideValueByDisabling = True
        Me.txtAnschrift3.IsError = False
        Me.txtAnschrift3.IsPflichtfeld = False
        Me.txtAnschrift3.IsReadOnly = False
        Me.txtAnschrift3.KillValueByDisabling = False
        Me.txtAnschrift3.Location = New System.Drawing.Point(190, 280)
        Me.txtAnschrift3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAnschrift3.Name = "txtAnschrift3"
        Me.txtAnschrift3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift3.Properties.Appearance.Options.UseFont = True
        Me.txtAnschrift3.Properties.Appearance.Options.UseForeColor = True
        Me.txtAnschrift3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAnschrift3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAnschrift3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtAnschrift3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAnschrift3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtAnschrift3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAnschrift3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift3.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtAnschrift3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtAnschrift3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAnschrift3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAnschrift3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAnschrift3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtAnschrift3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAnschrift3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAnschrift3.Properties.AutoHeight = False
        Me.txtAnschrift3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtAnschrift3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtAnschrift3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAnschrift3.Size = New System.Drawing.Size(513, 25)
        Me.txtAnschrift3.TabIndex = 19
        '
        'lblAnschrift3
        '
        Me.lblAnschrift3.Location = New System.Drawing.Point(13, 283)
        Me.lblAnschrift3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAnschrift3.Name = "lblAnschrift3"
        Me.lblAnschrift3.Size = New System.Drawing.Size(111, 13)
        Me.lblAnschrift3.TabIndex = 18
        Me.lblAnschrift3.Text = "Anschrift (PLZ und Ort)"
        '
        'txtAnschrift2
        '
        Me.txtAnschrift2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnschrift2.Fehlermeldung = Nothing
        Me.txtAnschrift2.HideValueByDisabling = True
        Me.txtAnschrift2.IsError = False
        Me.txtAnschrift2.IsPflichtfeld = False
        Me.txtAnschrift2.IsReadOnly = False
        Me.txtAnschrift2.KillValueByDisabling = False
        Me.txtAnschrift2.Location = New System.Drawing.Point(190, 252)
        Me.txtAnschrift2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAnschrift2.Name = "txtAnschrift2"
        Me.txtAnschrift2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift2.Properties.Appearance.Options.UseFont = True
        Me.txtAnschrift2.Properties.Appearance.Options.UseForeColor = True
        Me.txtAnschrift2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAnschrift2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAnschrift2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtAnschrift2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAnschrift2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtAnschrift2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAnschrift2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtAnschrift2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtAnschrift2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAnschrift2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAnschrift2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAnschrift2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtAnschrift2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAnschrift2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAnschrift2.Properties.AutoHeight = False
        Me.txtAnschrift2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtAnschrift2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtAnschrift2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAnschrift2.Size = New System.Drawing.Size(513, 25)
        Me.txtAnschrift2.TabIndex = 17
        '
        'lblAnschrift2
        '
        Me.lblAnschrift2.Location = New System.Drawing.Point(13, 255)
        Me.lblAnschrift2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAnschrift2.Name = "lblAnschrift2"
        Me.lblAnschrift2.Size = New System.Drawing.Size(86, 13)
        Me.lblAnschrift2.TabIndex = 16
        Me.lblAnschrift2.Text = "Anschrift (Straße)"
        '
        'txtAnschrift1
        '
        Me.txtAnschrift1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnschrift1.Fehlermeldung = Nothing
        Me.txtAnschrift1.HideValueByDisabling = True
        Me.txtAnschrift1.IsError = False
        Me.txtAnschrift1.IsPflichtfeld = False
        Me.txtAnschrift1.IsReadOnly = False
        Me.txtAnschrift1.KillValueByDisabling = False
        Me.txtAnschrift1.Location = New System.Drawing.Point(190, 224)
        Me.txtAnschrift1.Margin = New System.Windows.Forms.Padding(3, 9, 3, 4)
        Me.txtAnschrift1.Name = "txtAnschrift1"
        Me.txtAnschrift1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift1.Properties.Appearance.Options.UseFont = True
        Me.txtAnschrift1.Properties.Appearance.Options.UseForeColor = True
        Me.txtAnschrift1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAnschrift1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAnschrift1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtAnschrift1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAnschrift1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtAnschrift1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAnschrift1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtAnschrift1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtAnschrift1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAnschrift1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAnschrift1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtAnschrift1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAnschrift1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAnschrift1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtAnschrift1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAnschrift1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAnschrift1.Properties.AutoHeight = False
        Me.txtAnschrift1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtAnschrift1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtAnschrift1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAnschrift1.Size = New System.Drawing.Size(513, 25)
        Me.txtAnschrift1.TabIndex = 15
        '
        'lblAnschrift1
        '
        Me.lblAnschrift1.Location = New System.Drawing.Point(13, 227)
        Me.lblAnschrift1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAnschrift1.Name = "lblAnschrift1"
        Me.lblAnschrift1.Size = New System.Drawing.Size(112, 13)
        Me.lblAnschrift1.TabIndex = 14
        Me.lblAnschrift1.Text = "Anschrift (Gesellschaft)"
        '
        'txtSystemuser
        '
        Me.txtSystemuser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSystemuser.Fehlermeldung = Nothing
        Me.txtSystemuser.HideValueByDisabling = True
        Me.txtSystemuser.IsError = False
        Me.txtSystemuser.IsPflichtfeld = False
        Me.txtSystemuser.IsReadOnly = False
        Me.txtSystemuser.KillValueByDisabling = False
        Me.txtSystemuser.Location = New System.Drawing.Point(190, 191)
        Me.txtSystemuser.Margin = New System.Windows.Forms.Padding(3, 9, 3, 4)
        Me.txtSystemuser.Name = "txtSystemuser"
        Me.txtSystemuser.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSystemuser.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSystemuser.Properties.Appearance.Options.UseFont = True
        Me.txtSystemuser.Properties.Appearance.Options.UseForeColor = True
        Me.txtSystemuser.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtSystemuser.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSystemuser.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtSystemuser.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtSystemuser.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtSystemuser.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtSystemuser.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtSystemuser.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSystemuser.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSystemuser.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtSystemuser.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSystemuser.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtSystemuser.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtSystemuser.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSystemuser.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtSystemuser.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSystemuser.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSystemuser.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtSystemuser.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSystemuser.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSystemuser.Properties.AutoHeight = False
        Me.txtSystemuser.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtSystemuser.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtSystemuser.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSystemuser.Size = New System.Drawing.Size(513, 25)
        Me.txtSystemuser.TabIndex = 13
        '
        'lblSystemuser
        '
        Me.lblSystemuser.Location = New System.Drawing.Point(13, 193)
        Me.lblSystemuser.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSystemuser.Name = "lblSystemuser"
        Me.lblSystemuser.Size = New System.Drawing.Size(69, 13)
        Me.lblSystemuser.TabIndex = 12
        Me.lblSystemuser.Text = "Windows-User"
        '
        'txtEMail
        '
        Me.txtEMail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEMail.Fehlermeldung = Nothing
        Me.txtEMail.HideValueByDisabling = True
        Me.txtEMail.IsError = False
        Me.txtEMail.IsPflichtfeld = False
        Me.txtEMail.IsReadOnly = False
        Me.txtEMail.KillValueByDisabling = False
        Me.txtEMail.Location = New System.Drawing.Point(190, 157)
        Me.txtEMail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtEMail.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtEMail.Properties.Appearance.Options.UseFont = True
        Me.txtEMail.Properties.Appearance.Options.UseForeColor = True
        Me.txtEMail.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtEMail.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtEMail.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtEMail.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtEMail.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtEMail.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtEMail.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtEMail.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtEMail.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtEMail.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtEMail.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtEMail.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtEMail.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtEMail.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtEMail.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtEMail.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtEMail.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtEMail.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtEMail.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtEMail.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtEMail.Properties.AutoHeight = False
        Me.txtEMail.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtEMail.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtEMail.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEMail.Size = New System.Drawing.Size(513, 25)
        Me.txtEMail.TabIndex = 11
        '
        'lblEMail
        '
        Me.lblEMail.Location = New System.Drawing.Point(13, 160)
        Me.lblEMail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblEMail.Name = "lblEMail"
        Me.lblEMail.Size = New System.Drawing.Size(28, 13)
        Me.lblEMail.TabIndex = 10
        Me.lblEMail.Text = "E-Mail"
        '
        'txtTelefax
        '
        Me.txtTelefax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTelefax.Fehlermeldung = Nothing
        Me.txtTelefax.HideValueByDisabling = True
        Me.txtTelefax.IsError = False
        Me.txtTelefax.IsPflichtfeld = False
        Me.txtTelefax.IsReadOnly = False
        Me.txtTelefax.KillValueByDisabling = False
        Me.txtTelefax.Location = New System.Drawing.Point(190, 15)
        Me.txtTelefax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTelefax.Name = "txtTelefax"
        Me.txtTelefax.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtTelefax.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTelefax.Properties.Appearance.Options.UseFont = True
        Me.txtTelefax.Properties.Appearance.Options.UseForeColor = True
        Me.txtTelefax.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtTelefax.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtTelefax.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtTelefax.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTelefax.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTelefax.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtTelefax.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTelefax.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTelefax.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtTelefax.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtTelefax.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtTelefax.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtTelefax.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtTelefax.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtTelefax.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtTelefax.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTelefax.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTelefax.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtTelefax.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTelefax.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTelefax.Properties.AutoHeight = False
        Me.txtTelefax.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtTelefax.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtTelefax.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTelefax.Size = New System.Drawing.Size(513, 25)
        Me.txtTelefax.TabIndex = 7
        Me.txtTelefax.Visible = False
        '
        'lblTelefax
        '
        Me.lblTelefax.Location = New System.Drawing.Point(13, 18)
        Me.lblTelefax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTelefax.Name = "lblTelefax"
        Me.lblTelefax.Size = New System.Drawing.Size(36, 13)
        Me.lblTelefax.TabIndex = 6
        Me.lblTelefax.Text = "Telefax"
        Me.lblTelefax.Visible = False
        '
        'txtTelefon
        '
        Me.txtTelefon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTelefon.Fehlermeldung = Nothing
        Me.txtTelefon.HideValueByDisabling = True
        Me.txtTelefon.IsError = False
        Me.txtTelefon.IsPflichtfeld = False
        Me.txtTelefon.IsReadOnly = False
        Me.txtTelefon.KillValueByDisabling = False
        Me.txtTelefon.Location = New System.Drawing.Point(190, 96)
        Me.txtTelefon.Margin = New System.Windows.Forms.Padding(3, 9, 3, 4)
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtTelefon.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTelefon.Properties.Appearance.Options.UseFont = True
        Me.txtTelefon.Properties.Appearance.Options.UseForeColor = True
        Me.txtTelefon.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtTelefon.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtTelefon.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtTelefon.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTelefon.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTelefon.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtTelefon.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTelefon.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTelefon.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtTelefon.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtTelefon.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtTelefon.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtTelefon.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtTelefon.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtTelefon.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtTelefon.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTelefon.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTelefon.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtTelefon.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTelefon.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTelefon.Properties.AutoHeight = False
        Me.txtTelefon.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtTelefon.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtTelefon.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTelefon.Size = New System.Drawing.Size(513, 25)
        Me.txtTelefon.TabIndex = 5
        '
        'lblTelefon
        '
        Me.lblTelefon.Location = New System.Drawing.Point(13, 99)
        Me.lblTelefon.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTelefon.Name = "lblTelefon"
        Me.lblTelefon.Size = New System.Drawing.Size(36, 13)
        Me.lblTelefon.TabIndex = 4
        Me.lblTelefon.Text = "Telefon"
        '
        'txtVorname
        '
        Me.txtVorname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVorname.Fehlermeldung = Nothing
        Me.txtVorname.HideValueByDisabling = True
        Me.txtVorname.IsError = False
        Me.txtVorname.IsPflichtfeld = False
        Me.txtVorname.IsReadOnly = False
        Me.txtVorname.KillValueByDisabling = False
        Me.txtVorname.Location = New System.Drawing.Point(190, 62)
        Me.txtVorname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtVorname.Name = "txtVorname"
        Me.txtVorname.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVorname.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVorname.Properties.Appearance.Options.UseFont = True
        Me.txtVorname.Properties.Appearance.Options.UseForeColor = True
        Me.txtVorname.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVorname.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVorname.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVorname.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVorname.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVorname.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVorname.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVorname.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVorname.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVorname.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVorname.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVorname.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVorname.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVorname.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVorname.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVorname.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVorname.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVorname.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVorname.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVorname.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVorname.Properties.AutoHeight = False
        Me.txtVorname.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVorname.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVorname.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVorname.Size = New System.Drawing.Size(513, 25)
        Me.txtVorname.TabIndex = 3
        '
        'lblVorname
        '
        Me.lblVorname.Location = New System.Drawing.Point(13, 66)
        Me.lblVorname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblVorname.Name = "lblVorname"
        Me.lblVorname.Size = New System.Drawing.Size(42, 13)
        Me.lblVorname.TabIndex = 2
        Me.lblVorname.Text = "Vorname"
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.Fehlermeldung = Nothing
        Me.txtName.HideValueByDisabling = True
        Me.txtName.IsError = False
        Me.txtName.IsPflichtfeld = False
        Me.txtName.IsReadOnly = False
        Me.txtName.KillValueByDisabling = False
        Me.txtName.Location = New System.Drawing.Point(190, 34)
        Me.txtName.Margin = New System.Windows.Forms.Padding(3, 13, 3, 4)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtName.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtName.Properties.Appearance.Options.UseFont = True
        Me.txtName.Properties.Appearance.Options.UseForeColor = True
        Me.txtName.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtName.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtName.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtName.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtName.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtName.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtName.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtName.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtName.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtName.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtName.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtName.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtName.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtName.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtName.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtName.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtName.Properties.AutoHeight = False
        Me.txtName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtName.Size = New System.Drawing.Size(513, 25)
        Me.txtName.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(13, 38)
        Me.lblName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(27, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name"
        '
        'objGroupOrganisation
        '
        Me.objGroupOrganisation.AktivesPanel = False
        Me.objGroupOrganisation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objGroupOrganisation.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGroupOrganisation.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.objGroupOrganisation.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objGroupOrganisation.Appearance.Options.UseBackColor = True
        Me.objGroupOrganisation.Appearance.Options.UseBorderColor = True
        Me.objGroupOrganisation.Appearance.Options.UseFont = True
        Me.objGroupOrganisation.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objGroupOrganisation.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objGroupOrganisation.AppearanceCaption.Options.UseFont = True
        Me.objGroupOrganisation.AppearanceCaption.Options.UseForeColor = True
        Me.objGroupOrganisation.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.objGroupOrganisation.Controls.Add(Me.txtVermittler)
        Me.objGroupOrganisation.Controls.Add(Me.txtAgentur)
        Me.objGroupOrganisation.Controls.Add(Me.lblAgentur)
        Me.objGroupOrganisation.Controls.Add(Me.txtKooperationspartner)
        Me.objGroupOrganisation.Controls.Add(Me.lblKooperationspartner)
        Me.objGroupOrganisation.Controls.Add(Me.txtVDBezirk)
        Me.objGroupOrganisation.Controls.Add(Me.lblVDBezirk)
        Me.objGroupOrganisation.Controls.Add(Me.txtPartner)
        Me.objGroupOrganisation.Controls.Add(Me.lblPartner)
        Me.objGroupOrganisation.Controls.Add(Me.lblVertrieb)
        Me.objGroupOrganisation.Controls.Add(Me.lblVermittler)
        Me.objGroupOrganisation.Controls.Add(Me.optVertrieb)
        Me.objGroupOrganisation.Label = "Vertriebsorganisation"
        Me.objGroupOrganisation.Location = New System.Drawing.Point(1, 396)
        Me.objGroupOrganisation.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.objGroupOrganisation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objGroupOrganisation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGroupOrganisation.Name = "objGroupOrganisation"
        Me.objGroupOrganisation.Padding = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.objGroupOrganisation.Size = New System.Drawing.Size(714, 153)
        Me.objGroupOrganisation.TabIndex = 1
        '
        'txtVermittler
        '
        Me.txtVermittler.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVermittler.Enabled = False
        Me.txtVermittler.Fehlermeldung = Nothing
        Me.txtVermittler.HideValueByDisabling = True
        Me.txtVermittler.IsError = False
        Me.txtVermittler.IsPflichtfeld = False
        Me.txtVermittler.IsReadOnly = False
        Me.txtVermittler.KillValueByDisabling = False
        Me.txtVermittler.Location = New System.Drawing.Point(190, 95)
        Me.txtVermittler.Margin = New System.Windows.Forms.Padding(3, 13, 3, 4)
        Me.txtVermittler.Name = "txtVermittler"
        Me.txtVermittler.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVermittler.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVermittler.Properties.Appearance.Options.UseFont = True
        Me.txtVermittler.Properties.Appearance.Options.UseForeColor = True
        Me.txtVermittler.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVermittler.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVermittler.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVermittler.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVermittler.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVermittler.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVermittler.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVermittler.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVermittler.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVermittler.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVermittler.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVermittler.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVermittler.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVermittler.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVermittler.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVermittler.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVermittler.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVermittler.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVermittler.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVermittler.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVermittler.Properties.AutoHeight = False
        Me.txtVermittler.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVermittler.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVermittler.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVermittler.Properties.MaxLength = 21
        Me.txtVermittler.Size = New System.Drawing.Size(513, 22)
        Me.txtVermittler.TabIndex = 3
        '
        'txtAgentur
        '
        Me.txtAgentur.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAgentur.Fehlermeldung = Nothing
        Me.txtAgentur.HideValueByDisabling = True
        Me.txtAgentur.IsError = False
        Me.txtAgentur.IsPflichtfeld = False
        Me.txtAgentur.IsReadOnly = False
        Me.txtAgentur.KillValueByDisabling = False
        Me.txtAgentur.Location = New System.Drawing.Point(190, 123)
        Me.txtAgentur.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAgentur.Name = "txtAgentur"
        Me.txtAgentur.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAgentur.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAgentur.Properties.Appearance.Options.UseFont = True
        Me.txtAgentur.Properties.Appearance.Options.UseForeColor = True
        Me.txtAgentur.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAgentur.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAgentur.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgentur.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAgentur.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtAgentur.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgentur.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtAgentur.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAgentur.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAgentur.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtAgentur.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtAgentur.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtAgentur.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAgentur.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtAgentur.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtAgentur.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAgentur.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAgentur.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtAgentur.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAgentur.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAgentur.Properties.AutoHeight = False
        Me.txtAgentur.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtAgentur.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtAgentur.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAgentur.Size = New System.Drawing.Size(513, 22)
        Me.txtAgentur.TabIndex = 5
        '
        'lblAgentur
        '
        Me.lblAgentur.Location = New System.Drawing.Point(13, 126)
        Me.lblAgentur.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAgentur.Name = "lblAgentur"
        Me.lblAgentur.Size = New System.Drawing.Size(39, 13)
        Me.lblAgentur.TabIndex = 4
        Me.lblAgentur.Text = "Agentur"
        '
        'txtKooperationspartner
        '
        Me.txtKooperationspartner.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKooperationspartner.Enabled = False
        Me.txtKooperationspartner.Fehlermeldung = Nothing
        Me.txtKooperationspartner.HideValueByDisabling = True
        Me.txtKooperationspartner.IsError = False
        Me.txtKooperationspartner.IsPflichtfeld = False
        Me.txtKooperationspartner.IsReadOnly = False
        Me.txtKooperationspartner.KillValueByDisabling = False
        Me.txtKooperationspartner.Location = New System.Drawing.Point(190, 218)
        Me.txtKooperationspartner.Margin = New System.Windows.Forms.Padding(3, 9, 3, 4)
        Me.txtKooperationspartner.Name = "txtKooperationspartner"
        Me.txtKooperationspartner.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKooperationspartner.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtKooperationspartner.Properties.Appearance.Options.UseFont = True
        Me.txtKooperationspartner.Properties.Appearance.Options.UseForeColor = True
        Me.txtKooperationspartner.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtKooperationspartner.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKooperationspartner.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtKooperationspartner.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtKooperationspartner.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtKooperationspartner.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtKooperationspartner.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtKooperationspartner.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKooperationspartner.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKooperationspartner.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtKooperationspartner.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKooperationspartner.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtKooperationspartner.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtKooperationspartner.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtKooperationspartner.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtKooperationspartner.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtKooperationspartner.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtKooperationspartner.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtKooperationspartner.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtKooperationspartner.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKooperationspartner.Properties.AutoHeight = False
        Me.txtKooperationspartner.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtKooperationspartner.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtKooperationspartner.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtKooperationspartner.Size = New System.Drawing.Size(513, 22)
        Me.txtKooperationspartner.TabIndex = 11
        Me.txtKooperationspartner.Visible = False
        '
        'lblKooperationspartner
        '
        Me.lblKooperationspartner.Location = New System.Drawing.Point(13, 221)
        Me.lblKooperationspartner.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblKooperationspartner.Name = "lblKooperationspartner"
        Me.lblKooperationspartner.Size = New System.Drawing.Size(99, 13)
        Me.lblKooperationspartner.TabIndex = 10
        Me.lblKooperationspartner.Text = "Kooperationspartner"
        Me.lblKooperationspartner.Visible = False
        '
        'txtVDBezirk
        '
        Me.txtVDBezirk.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVDBezirk.Enabled = False
        Me.txtVDBezirk.Fehlermeldung = Nothing
        Me.txtVDBezirk.HideValueByDisabling = True
        Me.txtVDBezirk.IsError = False
        Me.txtVDBezirk.IsPflichtfeld = False
        Me.txtVDBezirk.IsReadOnly = False
        Me.txtVDBezirk.KillValueByDisabling = False
        Me.txtVDBezirk.Location = New System.Drawing.Point(190, 185)
        Me.txtVDBezirk.Margin = New System.Windows.Forms.Padding(3, 9, 3, 4)
        Me.txtVDBezirk.Name = "txtVDBezirk"
        Me.txtVDBezirk.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVDBezirk.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVDBezirk.Properties.Appearance.Options.UseFont = True
        Me.txtVDBezirk.Properties.Appearance.Options.UseForeColor = True
        Me.txtVDBezirk.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVDBezirk.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVDBezirk.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVDBezirk.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVDBezirk.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVDBezirk.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVDBezirk.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVDBezirk.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVDBezirk.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVDBezirk.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVDBezirk.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVDBezirk.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVDBezirk.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVDBezirk.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVDBezirk.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVDBezirk.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVDBezirk.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVDBezirk.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVDBezirk.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVDBezirk.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVDBezirk.Properties.AutoHeight = False
        Me.txtVDBezirk.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVDBezirk.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVDBezirk.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVDBezirk.Properties.Mask.EditMask = "000 0000"
        Me.txtVDBezirk.Properties.Mask.IgnoreMaskBlank = False
        Me.txtVDBezirk.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtVDBezirk.Properties.MaxLength = 21
        Me.txtVDBezirk.Size = New System.Drawing.Size(513, 22)
        Me.txtVDBezirk.TabIndex = 9
        Me.txtVDBezirk.Visible = False
        '
        'lblVDBezirk
        '
        Me.lblVDBezirk.Location = New System.Drawing.Point(13, 187)
        Me.lblVDBezirk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblVDBezirk.Name = "lblVDBezirk"
        Me.lblVDBezirk.Size = New System.Drawing.Size(109, 13)
        Me.lblVDBezirk.TabIndex = 8
        Me.lblVDBezirk.Text = "OD/MA-Bezirksnummer"
        Me.lblVDBezirk.Visible = False
        '
        'txtPartner
        '
        Me.txtPartner.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPartner.Enabled = False
        Me.txtPartner.Fehlermeldung = Nothing
        Me.txtPartner.HideValueByDisabling = True
        Me.txtPartner.IsError = False
        Me.txtPartner.IsPflichtfeld = False
        Me.txtPartner.IsReadOnly = False
        Me.txtPartner.KillValueByDisabling = False
        Me.txtPartner.Location = New System.Drawing.Point(190, 151)
        Me.txtPartner.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtPartner.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPartner.Properties.Appearance.Options.UseFont = True
        Me.txtPartner.Properties.Appearance.Options.UseForeColor = True
        Me.txtPartner.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtPartner.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtPartner.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtPartner.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtPartner.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPartner.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtPartner.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtPartner.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtPartner.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtPartner.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtPartner.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPartner.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtPartner.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtPartner.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtPartner.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtPartner.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPartner.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPartner.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtPartner.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtPartner.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtPartner.Properties.AutoHeight = False
        Me.txtPartner.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtPartner.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtPartner.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPartner.Size = New System.Drawing.Size(513, 22)
        Me.txtPartner.TabIndex = 7
        Me.txtPartner.Visible = False
        '
        'lblPartner
        '
        Me.lblPartner.Location = New System.Drawing.Point(13, 154)
        Me.lblPartner.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(81, 13)
        Me.lblPartner.TabIndex = 6
        Me.lblPartner.Text = "Partnerfeld (PIF)"
        Me.lblPartner.Visible = False
        '
        'lblVertrieb
        '
        Me.lblVertrieb.Location = New System.Drawing.Point(13, 38)
        Me.lblVertrieb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblVertrieb.Name = "lblVertrieb"
        Me.lblVertrieb.Size = New System.Drawing.Size(38, 13)
        Me.lblVertrieb.TabIndex = 0
        Me.lblVertrieb.Text = "Vertrieb"
        '
        'lblVermittler
        '
        Me.lblVermittler.Location = New System.Drawing.Point(13, 98)
        Me.lblVermittler.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblVermittler.Name = "lblVermittler"
        Me.lblVermittler.Size = New System.Drawing.Size(65, 13)
        Me.lblVermittler.TabIndex = 2
        Me.lblVermittler.Text = "Vermittler-Nr."
        '
        'optVertrieb
        '
        Me.optVertrieb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optVertrieb.Location = New System.Drawing.Point(190, 31)
        Me.optVertrieb.Margin = New System.Windows.Forms.Padding(3, 13, 3, 4)
        Me.optVertrieb.Name = "optVertrieb"
        Me.optVertrieb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optVertrieb.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optVertrieb.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optVertrieb.Properties.Appearance.Options.UseBackColor = True
        Me.optVertrieb.Properties.Appearance.Options.UseFont = True
        Me.optVertrieb.Properties.Appearance.Options.UseForeColor = True
        Me.optVertrieb.Properties.Appearance.Options.UseTextOptions = True
        Me.optVertrieb.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optVertrieb.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optVertrieb.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optVertrieb.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optVertrieb.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optVertrieb.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optVertrieb.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optVertrieb.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optVertrieb.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optVertrieb.Properties.AppearanceFocused.Options.UseFont = True
        Me.optVertrieb.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optVertrieb.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optVertrieb.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optVertrieb.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optVertrieb.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optVertrieb.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optVertrieb.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optVertrieb.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optVertrieb.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optVertrieb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optVertrieb.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Makler", "Makler"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Dialog Innendienst", "Dialog Innendienst")})
        Me.optVertrieb.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optVertrieb.Size = New System.Drawing.Size(513, 47)
        Me.optVertrieb.TabIndex = 1
        '
        'objBarManager
        '
        Me.objBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.objBarManager.DockControls.Add(Me.barDockControlTop)
        Me.objBarManager.DockControls.Add(Me.barDockControlBottom)
        Me.objBarManager.DockControls.Add(Me.barDockControlLeft)
        Me.objBarManager.DockControls.Add(Me.barDockControlRight)
        Me.objBarManager.Form = Me
        Me.objBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.cmdFirst, Me.cmdPrevious, Me.cmdNext, Me.cmdLast, Me.cmdNew, Me.cmdDelete, Me.mnuDatei, Me.cmdImport, Me.cmdExport, Me.cmdClose})
        Me.objBarManager.MainMenu = Me.Bar2
        Me.objBarManager.MaxItemId = 10
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDatei)})
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'mnuDatei
        '
        Me.mnuDatei.Caption = "Datei"
        Me.mnuDatei.Id = 6
        Me.mnuDatei.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.cmdImport, False), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.cmdExport, False), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdClose, True)})
        Me.mnuDatei.MergeOrder = 10
        Me.mnuDatei.MergeType = DevExpress.XtraBars.BarMenuMerge.MergeItems
        Me.mnuDatei.Name = "mnuDatei"
        '
        'cmdImport
        '
        Me.cmdImport.Caption = "Import"
        Me.cmdImport.Id = 7
        Me.cmdImport.Name = "cmdImport"
        '
        'cmdExport
        '
        Me.cmdExport.Caption = "Export"
        Me.cmdExport.Id = 8
        Me.cmdExport.Name = "cmdExport"
        '
        'cmdClose
        '
        Me.cmdClose.Caption = "Schließen"
        Me.cmdClose.Id = 9
        Me.cmdClose.Name = "cmdClose"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1006, 22)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 594)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1006, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 22)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 572)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1006, 22)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 572)
        '
        'cmdFirst
        '
        Me.cmdFirst.Caption = "&Erster"
        Me.cmdFirst.Id = 0
        Me.cmdFirst.LargeGlyph = CType(resources.GetObject("cmdFirst.LargeGlyph"), System.Drawing.Image)
        Me.cmdFirst.Name = "cmdFirst"
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Caption = "Voriger"
        Me.cmdPrevious.Id = 1
        Me.cmdPrevious.LargeGlyph = CType(resources.GetObject("cmdPrevious.LargeGlyph"), System.Drawing.Image)
        Me.cmdPrevious.Name = "cmdPrevious"
        '
        'cmdNext
        '
        Me.cmdNext.Caption = "Nächster"
        Me.cmdNext.Id = 2
        Me.cmdNext.LargeGlyph = CType(resources.GetObject("cmdNext.LargeGlyph"), System.Drawing.Image)
        Me.cmdNext.Name = "cmdNext"
        '
        'cmdLast
        '
        Me.cmdLast.Caption = "Letzter"
        Me.cmdLast.Id = 3
        Me.cmdLast.LargeGlyph = CType(resources.GetObject("cmdLast.LargeGlyph"), System.Drawing.Image)
        Me.cmdLast.Name = "cmdLast"
        '
        'cmdNew
        '
        Me.cmdNew.Caption = "Neuer"
        Me.cmdNew.Id = 4
        Me.cmdNew.LargeGlyph = CType(resources.GetObject("cmdNew.LargeGlyph"), System.Drawing.Image)
        Me.cmdNew.Name = "cmdNew"
        '
        'cmdDelete
        '
        Me.cmdDelete.Caption = "Löschen"
        Me.cmdDelete.Id = 5
        Me.cmdDelete.LargeGlyph = CType(resources.GetObject("cmdDelete.LargeGlyph"), System.Drawing.Image)
        Me.cmdDelete.Name = "cmdDelete"
        '
        'frmVertriebsmitarbeiter
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1006, 594)
        Me.Controls.Add(Me.objSplitter)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmVertriebsmitarbeiter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVertriebsmitarbeiter"
        CType(Me.objSplitter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objSplitter.ResumeLayout(False)
        CType(Me.objTreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objGroupMitarbeiter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objGroupMitarbeiter.ResumeLayout(False)
        Me.objGroupMitarbeiter.PerformLayout()
        CType(Me.txtMobil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInternet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnschrift3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnschrift2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnschrift1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSystemuser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVorname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objGroupOrganisation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objGroupOrganisation.ResumeLayout(False)
        Me.objGroupOrganisation.PerformLayout()
        CType(Me.txtVermittler.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgentur.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKooperationspartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVDBezirk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optVertrieb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

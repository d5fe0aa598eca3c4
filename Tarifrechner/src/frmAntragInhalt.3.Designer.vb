Imports DevExpress.XtraEditors

Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'objGridControlPD_ED
        '
        Me.objGridControlPD_ED.Size = New System.Drawing.Size(969, 210)
        Me.objGridControlPD_ED.TabIndex = 0
        Me.objGridControlPD_ED.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.objGridViewPD_ED})
        '
        'objGridViewPD_ED
        '
        Me.objGridViewPD_ED.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_ED.Appearance.FixedLine.Options.UseBorderColor = True
        Me.objGridViewPD_ED.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ED.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_ED.Appearance.HeaderPanel.Options.UseFont = True
        Me.objGridViewPD_ED.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.objGridViewPD_ED.Appearance.HorzLine.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_ED.Appearance.HorzLine.Options.UseBorderColor = True
        Me.objGridViewPD_ED.Appearance.Row.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ED.Appearance.Row.Options.UseFont = True
        Me.objGridViewPD_ED.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_ED.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.objGridViewPD_ED.Appearance.VertLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_ED.Appearance.VertLine.Options.UseBorderColor = True
        Me.objGridViewPD_ED.Appearance.ViewCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGridViewPD_ED.Appearance.ViewCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ED.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_ED.Appearance.ViewCaption.Options.UseBackColor = True
        Me.objGridViewPD_ED.Appearance.ViewCaption.Options.UseFont = True
        Me.objGridViewPD_ED.Appearance.ViewCaption.Options.UseForeColor = True
        Me.objGridViewPD_ED.FixedLineWidth = 1
        Me.objGridViewPD_ED.GridControl = Me.objGridControlPD_ED
        Me.objGridViewPD_ED.Name = "objGridViewPD_ED"
        Me.objGridViewPD_ED.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_ED.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_ED.OptionsCustomization.AllowFilter = False
        Me.objGridViewPD_ED.OptionsCustomization.AllowGroup = False
        Me.objGridViewPD_ED.OptionsCustomization.AllowRowSizing = True
        Me.objGridViewPD_ED.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.objGridViewPD_ED.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.objGridViewPD_ED.OptionsView.RowAutoHeight = True
        Me.objGridViewPD_ED.OptionsView.ShowGroupPanel = False
        Me.objGridViewPD_ED.OptionsView.ShowVertLines = False
        Me.objGridViewPD_ED.OptionsView.ShowViewCaption = True
        Me.objGridViewPD_ED.ViewCaption = "Einbruchdiebstahl"
        '
        'objGridControlPD_ED_BU
        '
        Me.objGridControlPD_ED_BU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_ED_BU.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_ED_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objGridControlPD_ED_BU.MainView = Me.objGridViewPD_ED_BU
        Me.objGridControlPD_ED_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGridControlPD_ED_BU.Name = "objGridControlPD_ED_BU"
        Me.objGridControlPD_ED_BU.Size = New System.Drawing.Size(969, 95)
        Me.objGridControlPD_ED_BU.TabIndex = 1
        Me.objGridControlPD_ED_BU.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.objGridViewPD_ED_BU})
        '
        'objGridViewPD_ED_BU
        '
        Me.objGridViewPD_ED_BU.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_ED_BU.Appearance.FixedLine.Options.UseBorderColor = True
        Me.objGridViewPD_ED_BU.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ED_BU.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_ED_BU.Appearance.HeaderPanel.Options.UseFont = True
        Me.objGridViewPD_ED_BU.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.objGridViewPD_ED_BU.Appearance.HorzLine.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_ED_BU.Appearance.HorzLine.Options.UseBorderColor = True
        Me.objGridViewPD_ED_BU.Appearance.Row.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ED_BU.Appearance.Row.Options.UseFont = True
        Me.objGridViewPD_ED_BU.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_ED_BU.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.objGridViewPD_ED_BU.Appearance.VertLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_ED_BU.Appearance.VertLine.Options.UseBorderColor = True
        Me.objGridViewPD_ED_BU.Appearance.ViewCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGridViewPD_ED_BU.Appearance.ViewCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ED_BU.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_ED_BU.Appearance.ViewCaption.Options.UseBackColor = True
        Me.objGridViewPD_ED_BU.Appearance.ViewCaption.Options.UseFont = True
        Me.objGridViewPD_ED_BU.Appearance.ViewCaption.Options.UseForeColor = True
        Me.objGridViewPD_ED_BU.FixedLineWidth = 1
        Me.objGridViewPD_ED_BU.GridControl = Me.objGridControlPD_ED_BU
        Me.objGridViewPD_ED_BU.Name = "objGridViewPD_ED_BU"
        Me.objGridViewPD_ED_BU.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_ED_BU.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_ED_BU.OptionsCustomization.AllowFilter = False
        Me.objGridViewPD_ED_BU.OptionsCustomization.AllowGroup = False
        Me.objGridViewPD_ED_BU.OptionsCustomization.AllowRowSizing = True
        Me.objGridViewPD_ED_BU.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.objGridViewPD_ED_BU.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.objGridViewPD_ED_BU.OptionsView.RowAutoHeight = True
        Me.objGridViewPD_ED_BU.OptionsView.ShowGroupPanel = False
        Me.objGridViewPD_ED_BU.OptionsView.ShowVertLines = False
        Me.objGridViewPD_ED_BU.OptionsView.ShowViewCaption = True
        Me.objGridViewPD_ED_BU.ViewCaption = "Einbruchdiebstahl-BU"
        '
        'objTabPD_LW
        '
        Me.objTabPD_LW.Controls.Add(Me.objSplitContainerPD_LW)
        Me.objTabPD_LW.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabPD_LW.Name = "objTabPD_LW"
        Me.objTabPD_LW.Size = New System.Drawing.Size(974, 344)
        Me.objTabPD_LW.Text = "Leitungswasser/LW-BU"
        '
        'objSplitContainerPD_LW
        '
        Me.objSplitContainerPD_LW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objSplitContainerPD_LW.Horizontal = False
        Me.objSplitContainerPD_LW.Location = New System.Drawing.Point(0, 6)
        Me.objSplitContainerPD_LW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objSplitContainerPD_LW.Name = "objSplitContainerPD_LW"
        '
        'objSplitContainerPD_LW.Panel1
        '
        Me.objSplitContainerPD_LW.Panel1.Controls.Add(Me.objGridControlPD_LW)
        Me.objSplitContainerPD_LW.Panel1.Text = "Panel1"
        '
        'objSplitContainerPD_LW.Panel2
        '
        Me.objSplitContainerPD_LW.Panel2.Controls.Add(Me.objGridControlPD_LW_BU)
        Me.objSplitContainerPD_LW.Panel2.Text = "Panel2"
        Me.objSplitContainerPD_LW.Size = New System.Drawing.Size(969, 310)
        Me.objSplitContainerPD_LW.SplitterPosition = 210
        Me.objSplitContainerPD_LW.TabIndex = 2
        Me.objSplitContainerPD_LW.Text = "SplitContainerControl1"
        '
        'objGridControlPD_LW
        '
        Me.objGridControlPD_LW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_LW.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_LW.MainView = Me.objGridViewPD_LW
        Me.objGridControlPD_LW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGridControlPD_LW.Name = "objGridControlPD_LW"
        Me.objGridControlPD_LW.Size = New System.Drawing.Size(969, 210)
        Me.objGridControlPD_LW.TabIndex = 1
        Me.objGridControlPD_LW.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.objGridViewPD_LW})
        '
        'objGridViewPD_LW
        '
        Me.objGridViewPD_LW.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_LW.Appearance.FixedLine.Options.UseBorderColor = True
        Me.objGridViewPD_LW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_LW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_LW.Appearance.HeaderPanel.Options.UseFont = True
        Me.objGridViewPD_LW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.objGridViewPD_LW.Appearance.HorzLine.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_LW.Appearance.HorzLine.Options.UseBorderColor = True
        Me.objGridViewPD_LW.Appearance.Row.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_LW.Appearance.Row.Options.UseFont = True
        Me.objGridViewPD_LW.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_LW.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.objGridViewPD_LW.Appearance.VertLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_LW.Appearance.VertLine.Options.UseBorderColor = True
        Me.objGridViewPD_LW.Appearance.ViewCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGridViewPD_LW.Appearance.ViewCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_LW.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_LW.Appearance.ViewCaption.Options.UseBackColor = True
        Me.objGridViewPD_LW.Appearance.ViewCaption.Options.UseFont = True
        Me.objGridViewPD_LW.Appearance.ViewCaption.Options.UseForeColor = True
        Me.objGridViewPD_LW.FixedLineWidth = 1
        Me.objGridViewPD_LW.GridControl = Me.objGridControlPD_LW
        Me.objGridViewPD_LW.Name = "objGridViewPD_LW"
        Me.objGridViewPD_LW.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_LW.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_LW.OptionsCustomization.AllowFilter = False
        Me.objGridViewPD_LW.OptionsCustomization.AllowGroup = False
        Me.objGridViewPD_LW.OptionsCustomization.AllowRowSizing = True
        Me.objGridViewPD_LW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.objGridViewPD_LW.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.objGridViewPD_LW.OptionsView.RowAutoHeight = True
        Me.objGridViewPD_LW.OptionsView.ShowGroupPanel = False
        Me.objGridViewPD_LW.OptionsView.ShowVertLines = False
        Me.objGridViewPD_LW.OptionsView.ShowViewCaption = True
        Me.objGridViewPD_LW.ViewCaption = "Leitungswasser"
        '
        'objGridControlPD_LW_BU
        '
        Me.objGridControlPD_LW_BU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_LW_BU.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_LW_BU.MainView = Me.objGridViewPD_LW_BU
        Me.objGridControlPD_LW_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGridControlPD_LW_BU.Name = "objGridControlPD_LW_BU"
        Me.objGridControlPD_LW_BU.Size = New System.Drawing.Size(969, 95)
        Me.objGridControlPD_LW_BU.TabIndex = 2
        Me.objGridControlPD_LW_BU.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.objGridViewPD_LW_BU})
        '
        'objGridViewPD_LW_BU
        '
        Me.objGridViewPD_LW_BU.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_LW_BU.Appearance.FixedLine.Options.UseBorderColor = True
        Me.objGridViewPD_LW_BU.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_LW_BU.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_LW_BU.Appearance.HeaderPanel.Options.UseFont = True
        Me.objGridViewPD_LW_BU.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.objGridViewPD_LW_BU.Appearance.HorzLine.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_LW_BU.Appearance.HorzLine.Options.UseBorderColor = True
        Me.objGridViewPD_LW_BU.Appearance.Row.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_LW_BU.Appearance.Row.Options.UseFont = True
        Me.objGridViewPD_LW_BU.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_LW_BU.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.objGridViewPD_LW_BU.Appearance.VertLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_LW_BU.Appearance.VertLine.Options.UseBorderColor = True
        Me.objGridViewPD_LW_BU.Appearance.ViewCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGridViewPD_LW_BU.Appearance.ViewCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_LW_BU.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_LW_BU.Appearance.ViewCaption.Options.UseBackColor = True
        Me.objGridViewPD_LW_BU.Appearance.ViewCaption.Options.UseFont = True
        Me.objGridViewPD_LW_BU.Appearance.ViewCaption.Options.UseForeColor = True
        Me.objGridViewPD_LW_BU.FixedLineWidth = 1
        Me.objGridViewPD_LW_BU.GridControl = Me.objGridControlPD_LW_BU
        Me.objGridViewPD_LW_BU.Name = "objGridViewPD_LW_BU"
        Me.objGridViewPD_LW_BU.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_LW_BU.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_LW_BU.OptionsCustomization.AllowFilter = False
        Me.objGridViewPD_LW_BU.OptionsCustomization.AllowGroup = False
        Me.objGridViewPD_LW_BU.OptionsCustomization.AllowRowSizing = True
        Me.objGridViewPD_LW_BU.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.objGridViewPD_LW_BU.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.objGridViewPD_LW_BU.OptionsView.RowAutoHeight = True
        Me.objGridViewPD_LW_BU.OptionsView.ShowGroupPanel = False
        Me.objGridViewPD_LW_BU.OptionsView.ShowVertLines = False
        Me.objGridViewPD_LW_BU.OptionsView.ShowViewCaption = True
        Me.objGridViewPD_LW_BU.ViewCaption = "Leitungswasser-BU"
        '
        'objTabPD_ST
        '
        Me.objTabPD_ST.Controls.Add(Me.objSplitContainerPD_ST)
        Me.objTabPD_ST.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabPD_ST.Name = "objTabPD_ST"
        Me.objTabPD_ST.Size = New System.Drawing.Size(974, 344)
        Me.objTabPD_ST.Text = "Sturm/ST-BU"
        '
        'objSplitContainerPD_ST
        '
        Me.objSplitContainerPD_ST.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objSplitContainerPD_ST.Horizontal = False
        Me.objSplitContainerPD_ST.Location = New System.Drawing.Point(0, 6)
        Me.objSplitContainerPD_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objSplitContainerPD_ST.Name = "objSplitContainerPD_ST"
        '
        'objSplitContainerPD_ST.Panel1
        '
        Me.objSplitContainerPD_ST.Panel1.Controls.Add(Me.objGridControlPD_ST)
        Me.objSplitContainerPD_ST.Panel1.Text = "Panel1"
        '
        'objSplitContainerPD_ST.Panel2
        '
        Me.objSplitContainerPD_ST.Panel2.Controls.Add(Me.objGridControlPD_ST_BU)
        Me.objSplitContainerPD_ST.Panel2.Text = "Panel2"
        Me.objSplitContainerPD_ST.Size = New System.Drawing.Size(969, 310)
        Me.objSplitContainerPD_ST.SplitterPosition = 210
        Me.objSplitContainerPD_ST.TabIndex = 1
        Me.objSplitContainerPD_ST.Text = "SplitContainerControl1"
        '
        'objGridControlPD_ST
        '
        Me.objGridControlPD_ST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_ST.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_ST.MainView = Me.objGridViewPD_ST
        Me.objGridControlPD_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGridControlPD_ST.Name = "objGridControlPD_ST"
        Me.objGridControlPD_ST.Size = New System.Drawing.Size(969, 210)
        Me.objGridControlPD_ST.TabIndex = 0
        Me.objGridControlPD_ST.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.objGridViewPD_ST})
        '
        'objGridViewPD_ST
        '
        Me.objGridViewPD_ST.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_ST.Appearance.FixedLine.Options.UseBorderColor = True
        Me.objGridViewPD_ST.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ST.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_ST.Appearance.HeaderPanel.Options.UseFont = True
        Me.objGridViewPD_ST.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.objGridViewPD_ST.Appearance.HorzLine.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_ST.Appearance.HorzLine.Options.UseBorderColor = True
        Me.objGridViewPD_ST.Appearance.Row.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ST.Appearance.Row.Options.UseFont = True
        Me.objGridViewPD_ST.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_ST.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.objGridViewPD_ST.Appearance.VertLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_ST.Appearance.VertLine.Options.UseBorderColor = True
        Me.objGridViewPD_ST.Appearance.ViewCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGridViewPD_ST.Appearance.ViewCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ST.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_ST.Appearance.ViewCaption.Options.UseBackColor = True
        Me.objGridViewPD_ST.Appearance.ViewCaption.Options.UseFont = True
        Me.objGridViewPD_ST.Appearance.ViewCaption.Options.UseForeColor = True
        Me.objGridViewPD_ST.FixedLineWidth = 1
        Me.objGridViewPD_ST.GridControl = Me.objGridControlPD_ST
        Me.objGridViewPD_ST.Name = "objGridViewPD_ST"
        Me.objGridViewPD_ST.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_ST.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_ST.OptionsCustomization.AllowFilter = False
        Me.objGridViewPD_ST.OptionsCustomization.AllowGroup = False
        Me.objGridViewPD_ST.OptionsCustomization.AllowRowSizing = True
        Me.objGridViewPD_ST.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.objGridViewPD_ST.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.objGridViewPD_ST.OptionsView.RowAutoHeight = True
        Me.objGridViewPD_ST.OptionsView.ShowGroupPanel = False
        Me.objGridViewPD_ST.OptionsView.ShowVertLines = False
        Me.objGridViewPD_ST.OptionsView.ShowViewCaption = True
        Me.objGridViewPD_ST.ViewCaption = "Sturm/Hagel"
        '
        'objGridControlPD_ST_BU
        '
        Me.objGridControlPD_ST_BU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_ST_BU.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_ST_BU.MainView = Me.objGridViewPD_ST_BU
        Me.objGridControlPD_ST_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGridControlPD_ST_BU.Name = "objGridControlPD_ST_BU"
        Me.objGridControlPD_ST_BU.Size = New System.Drawing.Size(969, 95)
        Me.objGridControlPD_ST_BU.TabIndex = 1
        Me.objGridControlPD_ST_BU.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.objGridViewPD_ST_BU})
        '
        'objGridViewPD_ST_BU
        '
        Me.objGridViewPD_ST_BU.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_ST_BU.Appearance.FixedLine.Options.UseBorderColor = True
        Me.objGridViewPD_ST_BU.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ST_BU.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_ST_BU.Appearance.HeaderPanel.Options.UseFont = True
        Me.objGridViewPD_ST_BU.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.objGridViewPD_ST_BU.Appearance.HorzLine.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_ST_BU.Appearance.HorzLine.Options.UseBorderColor = True
        Me.objGridViewPD_ST_BU.Appearance.Row.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ST_BU.Appearance.Row.Options.UseFont = True
        Me.objGridViewPD_ST_BU.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_ST_BU.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.objGridViewPD_ST_BU.Appearance.VertLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_ST_BU.Appearance.VertLine.Options.UseBorderColor = True
        Me.objGridViewPD_ST_BU.Appearance.ViewCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGridViewPD_ST_BU.Appearance.ViewCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ST_BU.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_ST_BU.Appearance.ViewCaption.Options.UseBackColor = True
        Me.objGridViewPD_ST_BU.Appearance.ViewCaption.Options.UseFont = True
        Me.objGridViewPD_ST_BU.Appearance.ViewCaption.Options.UseForeColor = True
        Me.objGridViewPD_ST_BU.FixedLineWidth = 1
        Me.objGridViewPD_ST_BU.GridControl = Me.objGridControlPD_ST_BU
        Me.objGridViewPD_ST_BU.Name = "objGridViewPD_ST_BU"
        Me.objGridViewPD_ST_BU.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_ST_BU.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.objGridViewPD_ST_BU.OptionsCustomization.AllowFilter = False
        Me.objGridViewPD_ST_BU.OptionsCustomization.AllowGroup = False
        Me.objGridViewPD_ST_BU.OptionsCustomization.AllowRowSizing = True
        Me.objGridViewPD_ST_BU.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.objGridViewPD_ST_BU.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.objGridViewPD_ST_BU.OptionsView.RowAutoHeight = True
        Me.objGridViewPD_ST_BU.OptionsView.ShowGroupPanel = False
        Me.objGridViewPD_ST_BU.OptionsView.ShowVertLines = False
        Me.objGridViewPD_ST_BU.OptionsView.ShowViewCaption = True
        Me.objGridViewPD_ST_BU.ViewCaption = "Sturm/Hagel-BU"
        '
        'cmdPDDel1
        '
        Me.cmdPDDel1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPDDel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdPDDel1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPDDel1.Appearance.Options.UseBackColor = True
        Me.cmdPDDel1.Appearance.Options.UseFont = True
        Me.cmdPDDel1.Appearance.Options.UseForeColor = True
        Me.cmdPDDel1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdPDDel1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdPDDel1.Location = New System.Drawing.Point(688, 2)
        Me.cmdPDDel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdPDDel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPDDel1.Name = "cmdPDDel1"
        Me.cmdPDDel1.Size = New System.Drawing.Size(282, 20)
        Me.cmdPDDel1.TabIndex = 17
        Me.cmdPDDel1.TabStop = False
        Me.cmdPDDel1.Text = "Zusätzliche Pauschaldeklaration entfernen"
        '
        'cmdPDAdd1
        '
        Me.cmdPDAdd1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPDAdd1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdPDAdd1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPDAdd1.Appearance.Options.UseBackColor = True
        Me.cmdPDAdd1.Appearance.Options.UseFont = True
        Me.cmdPDAdd1.Appearance.Options.UseForeColor = True
        Me.cmdPDAdd1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdPDAdd1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdPDAdd1.Location = New System.Drawing.Point(400, 2)
        Me.cmdPDAdd1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdPDAdd1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPDAdd1.Name = "cmdPDAdd1"
        Me.cmdPDAdd1.Size = New System.Drawing.Size(282, 20)
        Me.cmdPDAdd1.TabIndex = 16
        Me.cmdPDAdd1.TabStop = False
        Me.cmdPDAdd1.Text = "Zusätzliche Pauschaldeklaration erfassen"
        '
        'cmdPDReset1
        '
        Me.cmdPDReset1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPDReset1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdPDReset1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPDReset1.Appearance.Options.UseBackColor = True
        Me.cmdPDReset1.Appearance.Options.UseFont = True
        Me.cmdPDReset1.Appearance.Options.UseForeColor = True
        Me.cmdPDReset1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdPDReset1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdPDReset1.Location = New System.Drawing.Point(180, 2)
        Me.cmdPDReset1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdPDReset1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPDReset1.Name = "cmdPDReset1"
        Me.cmdPDReset1.Size = New System.Drawing.Size(214, 20)
        Me.cmdPDReset1.TabIndex = 15
        Me.cmdPDReset1.TabStop = False
        Me.cmdPDReset1.Text = "Alle Erhöhungswerte entfernen"
        '
        'pgKalkGL
        '
        Me.pgKalkGL.AutoScroll = True
        Me.pgKalkGL.Controls.Add(Me.objSparteGlas)
        Me.pgKalkGL.FireScrollEventOnMouseWheel = True
        Me.pgKalkGL.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.pgKalkGL.Name = "pgKalkGL"
        Me.pgKalkGL.PageEnabled = False
        Me.pgKalkGL.Size = New System.Drawing.Size(974, 418)
        Me.pgKalkGL.Text = "Glas"
        '
        'objSparteGlas
        '
        Me.objSparteGlas.AutoSize = True
        Me.objSparteGlas.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objSparteGlas.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objSparteGlas.Betriebsart = Nothing
        Me.objSparteGlas.Bündel = False
        Me.objSparteGlas.Dauernachlass = False
        Me.objSparteGlas.Existenzgründer = False
        Me.objSparteGlas.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objSparteGlas.IsLoading = False
        Me.objSparteGlas.Location = New System.Drawing.Point(0, 5)
        Me.objSparteGlas.Margin = New System.Windows.Forms.Padding(5)
        Me.objSparteGlas.Name = "objSparteGlas"
        Me.objSparteGlas.Ratenzuschlag = False
        Me.objSparteGlas.Size = New System.Drawing.Size(948, 1252)
        Me.objSparteGlas.SparteAusgewaehlt = False
        Me.objSparteGlas.TabIndex = 0
        Me.objSparteGlas.VertragsMindestBeitrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objSparteGlas.Zahlweise = Tarifrechner.clsPraemien.enumZahlweise.jährlich
        '
        'pgCalcRechenweg
        '
        Me.pgCalcRechenweg.AutoScroll = True
        Me.pgCalcRechenweg.Controls.Add(Me.cmdPrintRechenweg)
        Me.pgCalcRechenweg.Controls.Add(Me.grpRechenwegBU)
        Me.pgCalcRechenweg.Controls.Add(Me.grpRechenweg)
        Me.pgCalcRechenweg.Controls.Add(Me.grpRechenweg3)
        Me.pgCalcRechenweg.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.pgCalcRechenweg.Name = "pgCalcRechenweg"
        Me.pgCalcRechenweg.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.pgCalcRechenweg.Size = New System.Drawing.Size(974, 418)
        Me.pgCalcRechenweg.Text = "Rechenweg"
        '
        'cmdPrintRechenweg
        '
        Me.cmdPrintRechenweg.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPrintRechenweg.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdPrintRechenweg.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPrintRechenweg.Appearance.Options.UseBackColor = True
        Me.cmdPrintRechenweg.Appearance.Options.UseFont = True
        Me.cmdPrintRechenweg.Appearance.Options.UseForeColor = True
        Me.cmdPrintRechenweg.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdPrintRechenweg.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdPrintRechenweg.Location = New System.Drawing.Point(803, 8)
        Me.cmdPrintRechenweg.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdPrintRechenweg.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPrintRechenweg.Name = "cmdPrintRechenweg"
        Me.cmdPrintRechenweg.Size = New System.Drawing.Size(141, 20)
        Me.cmdPrintRechenweg.TabIndex = 443
        Me.cmdPrintRechenweg.TabStop = False
        Me.cmdPrintRechenweg.Text = "Rechenweg drucken"
        '
        'grpRechenwegBU
        '
        Me.grpRechenwegBU.AktivesPanel = False
        Me.grpRechenwegBU.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpRechenwegBU.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpRechenwegBU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpRechenwegBU.Appearance.Options.UseBackColor = True
        Me.grpRechenwegBU.Appearance.Options.UseBorderColor = True
        Me.grpRechenwegBU.Appearance.Options.UseFont = True
        Me.grpRechenwegBU.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpRechenwegBU.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpRechenwegBU.AppearanceCaption.Options.UseFont = True
        Me.grpRechenwegBU.AppearanceCaption.Options.UseForeColor = True
        Me.grpRechenwegBU.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR162)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR163)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR164)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR165)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR166)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR157)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR158)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR159)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR160)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR161)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR152)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR153)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR154)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR155)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR156)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR147)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR148)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR149)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR150)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR151)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR142)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR143)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR144)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR145)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR146)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR137)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR138)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR139)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR140)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR141)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR132)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR133)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR134)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR135)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR136)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR127)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR128)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR129)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR130)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR131)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR122)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR123)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR124)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR125)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR126)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR117)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR118)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR119)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR120)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR121)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_ZS8_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_ZS8_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_ZS8_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_ZS8_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7a_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_ZS8_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_DN_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS9_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_SN_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS8_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_EGN_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BN_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_B_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_BS_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_19_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_18_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7a_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_38_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7a_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_38_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7a_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_38_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7a_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_38_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BB_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_29_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_28_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_27_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_26_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_25_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_24_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_23_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_22_BU)

    End Sub

End Class

Partial Class frmAntragHaft
	Inherits DevExpress.XtraEditors.XtraForm

	Friend WithEvents objTabKalkulation As DevExpress.XtraTab.XtraTabControl
	Friend WithEvents page01Firmenhaft As DevExpress.XtraTab.XtraTabPage
	Friend WithEvents page02Produkterw As DevExpress.XtraTab.XtraTabPage
	Friend WithEvents page03Deckungserw As DevExpress.XtraTab.XtraTabPage
	Friend WithEvents page04Umwelt As DevExpress.XtraTab.XtraTabPage
	Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents objHaftVersicherungsumfang As ucHaftVersicherungsumfang
	Friend WithEvents tabControlHaft As DevExpress.XtraTab.XtraTabControl
	Friend WithEvents pg01Kalkulation As DevExpress.XtraTab.XtraTabPage
	Friend WithEvents grpHauptwagnis As genGroupBox
	Friend WithEvents lblHauptwagnis As genLabel
	Friend WithEvents pg02Interessent As DevExpress.XtraTab.XtraTabPage
	Friend WithEvents txtTarifabschnitt As genTextEdit
	Friend WithEvents lblTarifabschnitt As genLabel
	Friend WithEvents txtWagnisnummer As genTextEdit
	Friend WithEvents lblWagnisnummer As genLabel
	Friend WithEvents grpJahresbruttobeitraege As genGroupBox
	Friend WithEvents lblBruttoBeitragBHV As genLabel
	Friend WithEvents curBruttoBeitragBHV As genNumericEdit
	Friend WithEvents suffixBruttoBeitragGesamt As genLabelEUR
	Friend WithEvents curBruttoBeitragGesamt As genNumericEdit
	Friend WithEvents lblBruttoBeitragGesamt As genLabel
	Friend WithEvents suffixBruttoBeitragPrivateRisiken As genLabelEUR
	Friend WithEvents curBruttoBeitragPrivateRisiken As genNumericEdit
	Friend WithEvents lblBruttoBeitragPrivateRisiken As genLabel
	Friend WithEvents suffixBruttoBeitragUHV As genLabelEUR
	Friend WithEvents curBruttoBeitragUHV As genNumericEdit
	Friend WithEvents lblBruttoBeitragUHV As genLabel
	Friend WithEvents suffixBruttoBeitragBHV As genLabelEUR
	Friend WithEvents txtTarifbezeichnung As genTextEdit
	Friend WithEvents objBarManager As DevExpress.XtraBars.BarManager

	Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
	Friend WithEvents menuSave As DevExpress.XtraBars.BarLargeButtonItem
	Friend WithEvents menuLoad As DevExpress.XtraBars.BarLargeButtonItem
	Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
	Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
	Friend WithEvents menuPrint As DevExpress.XtraBars.BarLargeButtonItem
	Friend WithEvents menuReset As DevExpress.XtraBars.BarLargeButtonItem

	Friend WithEvents pg03Versicherungsumfang As DevExpress.XtraTab.XtraTabPage
	Friend WithEvents pg04Vorversicherung As DevExpress.XtraTab.XtraTabPage
	Friend WithEvents pg05Vertrieb As DevExpress.XtraTab.XtraTabPage

	Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
	Friend WithEvents objHaftDeckungskonzept As Tarifrechner.ucPanelProdukterweiterungen

	Friend WithEvents page05ProdHaft As DevExpress.XtraTab.XtraTabPage
	Friend WithEvents cmbHauptwagnis As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents infoHauptwagnis As System.Windows.Forms.PictureBox

	Friend WithEvents objInteressent As Tarifrechner.ucInteressent
	Friend WithEvents cmdSearch As DevExpress.XtraEditors.SimpleButton
End Class

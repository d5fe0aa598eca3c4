Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents objTabControlFragen As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents pgFragenA As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pgFragenB As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pgFragenC As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pgFragenGaststaetten As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents objGewerbeFragebogenFE As panelFragebogenFE
    Friend WithEvents objGewerbeFragebogenGaststaetten As panelFragebogenGaststaetten
    Friend WithEvents objGewerbeFragebogenED As panelFragebogenED
    Friend WithEvents objGewerbeFragebogenElem As panelFragebogenElem
    Friend WithEvents objSparteGlas As panelSparteGlas
    Friend WithEvents pgCalcHinweise As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents objGewerbeHinweise As panelHinweise
    Friend WithEvents pgBetrieb As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmdTarif As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents objSplitContainerPD_FE As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents objGridControlPD_F_BU As DevExpress.XtraGrid.GridControl
    Friend WithEvents objGridViewPD_F_BU As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents objSplitContainerPD_ED As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents objGridControlPD_ED_BU As DevExpress.XtraGrid.GridControl
    Friend WithEvents objGridViewPD_ED_BU As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents objSplitContainerPD_LW As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents objGridControlPD_LW_BU As DevExpress.XtraGrid.GridControl
    Friend WithEvents objGridViewPD_LW_BU As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents objSplitContainerPD_ST As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents objGridControlPD_ST_BU As DevExpress.XtraGrid.GridControl
    Friend WithEvents objGridViewPD_ST_BU As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pgVorversicherung As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmdRechenweg2 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cmdResetInput As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents objTimer As System.Windows.Forms.Timer
    Friend WithEvents lblStaffelMindestbeitrag As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pgKalkInfo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents picSparte As System.Windows.Forms.PictureBox
    Friend WithEvents picTarif As System.Windows.Forms.PictureBox
    Friend WithEvents picPLZ As System.Windows.Forms.PictureBox
    Friend WithEvents picBetriebsart As System.Windows.Forms.PictureBox
    Friend WithEvents lblInfoSparte As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInfoTarif As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInfoPlz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInfoBetriebsart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents hinweisTarifierung As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picRentador As System.Windows.Forms.PictureBox
End Class

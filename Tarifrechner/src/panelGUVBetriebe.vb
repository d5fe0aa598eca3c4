' Declares, for a user control, the child controls held as Friend WithEvents fields and the public
' events the control exposes to its container. Because the fields are WithEvents, methods in other
' parts of this partial class can bind to their events with Handles clauses, and the events
' declared here can be raised only from inside this class with RaiseEvent.
Partial Public Class panelGUVBetriebe
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reassigning any WithEvents field unhooks Handles-bound handlers from the old control and
    ''' hooks them to the new one, so replacing a control at run time keeps its handlers working,
    ''' while a field left at Nothing delivers no events.
    ''' </summary>
    Friend WithEvents grpGruppenBetriebe02 As Tarifrechner.genGroupBox
    Friend WithEvents optGUB02_02 As Tarifrechner.genOptionBox
    Friend WithEvents optGUB02_03 As Tarifrechner.genOptionBox
    Friend WithEvents lblGUB02_02 As Tarifrechner.genLabel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGUB02_03 As Tarifrechner.genLabel
    Friend WithEvents lblGUB02_01 As Tarifrechner.genLabel
    Friend WithEvents cmbGUB02_01 As Tarifrechner.genComboBox
    Friend WithEvents grpGruppenBetriebe03 As Tarifrechner.genGroupBox
    Friend WithEvents lblGUB03_01 As Tarifrechner.genLabel
    Friend WithEvents optGUB03_01 As Tarifrechner.genOptionBox
    Friend WithEvents optGUB03_02 As Tarifrechner.genOptionBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGUB03_02 As Tarifrechner.genLabel
    Friend WithEvents cmdAddDetailGruppeBetriebe As Tarifrechner.genCommandPrioA
    Friend WithEvents objDetailGruppeBetriebe As Tarifrechner.ucDetailBetrieb
    Friend WithEvents grpGruppenBetriebe04 As Tarifrechner.genGroupBox
    ''' <summary>
    ''' One DevExpress ToolTipController can be assigned to many controls, so tooltip appearance and
    ''' timing for those controls can be set in one place.
    ''' </summary>
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel4 As Tarifrechner.genLabel
    Friend WithEvents txtJahrGründung As Tarifrechner.genTextEdit
    Friend WithEvents msgHinweis2 As Tarifrechner.genLabel
    Friend WithEvents lblHinweis2 As Tarifrechner.genLabel
    Friend WithEvents GenLabel1 As Tarifrechner.genLabel
    Friend WithEvents GenLabel6 As Tarifrechner.genLabel
    Friend WithEvents hinweisPflicht1 As Tarifrechner.genLabel
    Friend WithEvents hinweisPflicht2 As Tarifrechner.genLabel
    Friend WithEvents hinweisPflicht3 As Tarifrechner.genLabel

    Friend WithEvents grpGruppenBetriebe02bUmsatz As Tarifrechner.genGroupBox
    Friend WithEvents GenLabel5 As Tarifrechner.genLabel
    Friend WithEvents optMidCorp As Tarifrechner.genOptionBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel7 As Tarifrechner.genLabel
    Friend WithEvents sufGUBUnfalltod As Tarifrechner.genLabelEUR
    Friend WithEvents curUmsatzsumme As Tarifrechner.genNumericEdit
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabelEUR1 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel10 As Tarifrechner.genLabel
    Friend WithEvents txtGeschäftsjahr As Tarifrechner.genTextEdit

#Region "Events"
    ''' <summary>
    ''' Each event uses a delegate type declared outside this class; raising one while no handler is
    ''' attached does nothing, so the container may subscribe only to the events it needs.
    ''' </summary>
    Public Event HinweisListe As HinweisListeEventHandler
    Public Event GruppennameChanged As GruppennameChangedEventHandler
    Public Event DirektanspruchChanged As DirektanspruchChangedEventHandler
    Public Event GruppeHinzugefügt As GruppeHinzugefügtEventHandler
    Public Event GruppeGelöscht As GruppeGelöschtEventHandler
    Public Event RisikoChanged As RisikoChangedEventHandler
    Public Event BrancheChanged As BrancheChangedEventHandler
    Public Event GeschäftsjahresendeChanged As GeschäftsjahresendeChangedEventHandler

#End Region

End Class

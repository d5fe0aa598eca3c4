' Felder und Steuerelemente von ucPanelProdukterweiterungen, die die Designer-Teile anlegen oder der Code nutzt, aber kein Teil deklariert.
Partial Class ucPanelProdukterweiterungen

    ''' <summary>
    ''' WithEvents lets these controls be named in Handles clauses in any partial file of the class.
    ''' Assigning a new instance to the field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents GenLabel2 As genLabel
    Friend WithEvents GenLabelEUR2 As genLabelEUR
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private components As System.ComponentModel.IContainer
    Friend WithEvents curBeitragRisiko021000 As genNumericEdit
    Friend WithEvents curBeitragRisiko873200 As genNumericEdit
    Friend WithEvents curLWEinschluss As genNumericEdit
    ''' <summary>
    ''' These group boxes are only reached by ResetDeckungskonzept, ResetValues and
    ''' ZusatzrisikenVorhanden if they are direct children of the panel and their runtime type name
    ''' is exactly genGroupBox.
    ''' </summary>
    Friend WithEvents grpBHV46 As genGroupBox
    Friend WithEvents grpBHV47_48 As genGroupBox
    Friend WithEvents grpBHV49 As genGroupBox
    Friend WithEvents grpBHV50_51 As genGroupBox
    Friend WithEvents info423200 As System.Windows.Forms.PictureBox
    Friend WithEvents infoHauptwagnis1 As System.Windows.Forms.PictureBox
    Friend WithEvents infoHauptwagnis2 As System.Windows.Forms.PictureBox
    Friend WithEvents infoHauptwagnis3 As System.Windows.Forms.PictureBox
    Friend WithEvents infoHauptwagnis4 As System.Windows.Forms.PictureBox
    Friend WithEvents infoLWAusschlussFlurschaeden As System.Windows.Forms.PictureBox
    Friend WithEvents lbl900100_VN As genLabel
    Friend WithEvents lbl901003_VN As genLabel
    Friend WithEvents lblBeitragUHVOpt01 As genLabel
    Friend WithEvents lblLWEinschluss As genLabel
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents praefixLWEinschluss As genLabel
    ''' <summary>
    ''' ResetDeckungskonzept and ResetValues reset these risk controls only when they sit directly
    ''' inside such a group box. Those loops look just one level down and match the exact type name
    ''' ucHaftZusatzwagnis.
    ''' </summary>
    Friend WithEvents risiko136400 As ucHaftZusatzwagnis
    Friend WithEvents risiko136600 As ucHaftZusatzwagnis
    Friend WithEvents risiko152407 As ucHaftZusatzwagnis
    Friend WithEvents risiko196400 As ucHaftZusatzwagnis
    Friend WithEvents risiko300200 As ucHaftZusatzwagnis
    Friend WithEvents risiko495000 As ucHaftZusatzwagnis
    Friend WithEvents sufLWEinschluss As genLabelEUR
    Friend WithEvents suffixBeitragUHVOpt01 As genLabelEUR
    Private m_arrRisiko423200() As structStaffel
    Private m_bAbweichendeArtBeitragsberechnung As Boolean
    ' Merker: SetGroupOrder läuft (verhindert verschachtelte Läufe)
    Private OrderGroups As Boolean
    ' Sichtbarkeit der zuletzt angeordneten Gruppe
    Private DummyVisible As Boolean

End Class

Partial Class panelSparteGewerbe

    ' Steuerelemente, die der Designer erzeugt, aber kein Teil deklariert
    Friend WithEvents GenLabel7 As Tarifrechner.genLabel
    ''' <summary>
    ''' These three labels are WithEvents, so Handles clauses in other parts of the class can attach
    ''' to them; each is Nothing until designer code assigns it.
    ''' </summary>
    Friend WithEvents GenLabel8 As Tarifrechner.genLabel
    Friend WithEvents GenLabel9 As Tarifrechner.genLabel
    ''' <summary>
    ''' PictureBox13 to PictureBox27 are also WithEvents and stay Nothing until they are assigned.
    ''' </summary>
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' components stays Nothing unless designer code creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ' Felder, die die Teile der Klasse lesen und schreiben, aber keiner deklariert
    Private m_iSK As Short
    Private m_sSB As String = ""
    Private m_bEMA As Boolean
    Private m_bLeichtbauweise As Boolean
    Private m_sBetriebsart As String = ""
    Private m_sBANR As String = ""
    ''' <summary>
    ''' mbIsLoading has no initializer, so it starts False, unlike the Glas panel, where it starts
    ''' True.
    ''' </summary>
    Private mbIsLoading As Boolean
    ''' <summary>
    ''' The four discount rates start at 0 until they are assigned.
    ''' </summary>
    Private m_perBUNachlass18 As Decimal
    Private m_perBUNachlass24 As Decimal
    Private m_perBUNachlass30 As Decimal
    Private m_perBUNachlass36 As Decimal
    ''' <summary>
    ''' These flags start False and are instance fields, so each panel keeps its own.
    ''' </summary>
    Private bEMAMessageShown As Boolean
    Private bTerrorMessageShown As Boolean
    Private bTerrorMessage2Shown As Boolean
End Class

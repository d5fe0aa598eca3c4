''' <summary>
''' Steuerelemente und Felder des Gebäude-Formulars, die InitializeComponent anlegt, aber kein
''' Teil der Klasse deklariert.
''' </summary>
Partial Public Class frmGewerbeGebäude

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel4 As Tarifrechner.genLabel
    Friend WithEvents cmdGBZu As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdPDAuf As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdPDZu As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdMVAuf As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdMVZu As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdGLAuf As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdGLZu As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdRWAuf As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdRWZu As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdRechenweg As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdEditAnschreiben As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEditAnschreiben2 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents grp03Terror As Tarifrechner.genGroupBox
    Friend WithEvents grpDruck As Tarifrechner.genGroupBox
    Friend WithEvents grpModell1 As Tarifrechner.genGroupBox
    Friend WithEvents grpModell2 As Tarifrechner.genGroupBox
    Friend WithEvents grpModell3 As Tarifrechner.genGroupBox
    Friend WithEvents lblModell1 As Tarifrechner.genLabel
    Friend WithEvents lblModell2 As Tarifrechner.genLabel
    Friend WithEvents lblModell3 As Tarifrechner.genLabel
    Friend WithEvents pg00Modell As DevExpress.XtraTab.XtraTabPage

    ''' <summary>Innendienst-Version (ApplicationLevels.GID); Init setzt den Wert.</summary>
    Public Property IsGID As Boolean

    ''' <summary>Während _LoadAntrag gesetzt: Hinweise und Neuberechnungen der Ereignisse unterbleiben.</summary>
    Public Property IsLoading As Boolean

    ''' <summary>Löschen-Knopf eines Versicherungsortes (ucRisikoOrtMitGebaeude.DoDelete mit seinem Index).</summary>
    Private Sub HandlerDoDelete(ByVal iObjektIndex As Short)
        DelRisikoort(iObjektIndex)
    End Sub

    ''' <summary>Risikoauswahl im Mietverlust-Panel: wie beim Gebäude die Fragen zu den Risiken anpassen.</summary>
    Private Sub MietverlustRisikenChanged(ByVal sender As panelGebäudeMietverlust)
        Me.DeActivateFragenZuRisiken()
    End Sub

End Class

''' <summary>
''' Felder des Gebäude-Panels, die seine Teile benutzen, aber kein Teil deklariert.
''' </summary>
Partial Public Class panelGebäudeVersicherung

    Private components As System.ComponentModel.IContainer

    ''' <summary>Feuergefährliche Betriebe im Gebäude und in der Nachbarschaft (Index 0 = Pflichtzeile des Designers).</summary>
    Private marrBetriebsartenInnerhalb() As ucBetriebsart
    Private marrBetriebsartenNachbarschaft() As ucBetriebsart

    ''' <summary>Silozeilen ab Index 1 (1 = objSilo des Designers).</summary>
    Private marrSilos() As ucSilo

    Private m_bIsSilo As Boolean
    Private m_bLaufzeitrabatt As Boolean

End Class

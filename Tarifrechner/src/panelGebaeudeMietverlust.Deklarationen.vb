''' <summary>
''' Felder des Mietverlust-Panels, die seine Teile benutzen, aber kein Teil deklariert.
''' </summary>
Partial Public Class panelGebäudeMietverlust

    Private components As System.ComponentModel.IContainer

    ''' <summary>Tarifierung Mietverlust Leitungswasser und Sturm (Feuer: TarifierungFE).</summary>
    Public TarifierungLW As New clsGebäudeMVLW
    Public TarifierungST As New clsGebäudeMVST

End Class

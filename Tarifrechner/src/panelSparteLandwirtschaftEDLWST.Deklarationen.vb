''' <summary>
''' Felder der Landwirtschaft ED/LW/ST, die der Code nutzt, aber kein Teil der Klasse deklariert.
''' </summary>
Partial Public Class panelSparteLandwirtschaftEDLWST

    Private components As System.ComponentModel.IContainer

    Private m_bPanelEnabled As Boolean
    Private m_bDauernachlass As Boolean
    Private m_sBANR As String = ""
    Private m_yVSU_Elementar As Decimal

End Class

''' <summary>
''' Felder der Pauschaldeklaration, die ihre Teile benutzen, aber kein Teil deklariert.
''' Die Beitragssätze liest LoadParameter aus dem Haupttarif.
''' </summary>
Partial Public Class panelGebäudePauschaldeklaration

    Private components As System.ComponentModel.IContainer

    Private m_bIsSilo As Boolean
    Private m_bsUnruhen As Decimal
    Private m_bsAnprall As Decimal
    Private m_bsElementar1 As Decimal
    Private m_bsElementar2 As Decimal
    Private m_bsElementar3 As Decimal
    Private m_BSEinschluss1 As Decimal
    Private m_BSEinschluss2 As Decimal

End Class

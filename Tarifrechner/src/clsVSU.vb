''' <summary>
''' Holds the insured sums of individual positions and totals them in VSU. It also carries a cap
''' flag, a maximum and a value surcharge factor as plain settings.
''' </summary>
Public Class clsVSU
    '#TFS Bug #1697 / #1727 Neue Werte hinzugefügt für die VSU-Berechnung
    Property VSU_Betriebseinrichtung As Decimal
    Property VSU_Vorraete As Decimal
    Property VSU_Vorsorge As Decimal
    Property VSU_InEinerPosition As Decimal
    Property VSU_21 As Decimal
    Property VSU_22 As Decimal
    Property VSU_23 As Decimal
    Property VSU_24 As Decimal
    Property VSU_25 As Decimal
    Property VSU_26 As Decimal
    Property VSU_27 As Decimal
    Property VSU_28 As Decimal
    Property VSU_29 As Decimal

    ReadOnly Property VSU As Decimal
        Get
            Dim Summe As Decimal

            ' Adds twelve of the thirteen position properties, leaving out VSU_InEinerPosition.
            ' The total is recomputed on every read.
            Summe = VSU_Betriebseinrichtung + VSU_Vorraete + VSU_Vorsorge + VSU_21 + VSU_22 + VSU_23 + VSU_24 + VSU_25 + VSU_26 + VSU_27 + VSU_28 + VSU_29

            Return Summe
        End Get
    End Property

    #Region "Linkage to ControlValues"
    Public Property VSUbegrenztAuf10Mio As Boolean

    ''' <summary>
    ''' A public field rather than a property, defaulting to 25000000.
    ''' </summary>
    Public VSUmax As Decimal = 25000000

    Public Property WertzuschlagsFaktor As Decimal = 1
    #End Region

End Class

''' <summary>
''' Adds a terror premium, charged per mille of VSU, to the base business tariff. The premium is
''' added to the net annual premium before tax, before the gross total and before the instalment
''' amount, and the tax rate comes from the main tariff's FE rate.
''' </summary>
Public Class clsGewerbeFEBU
    Inherits Tarifrechner.clsGewerbeBU

    Public Property BSTerror As Decimal

    ''' <summary>Versicherungssteuersatz</summary>
    Public Overrides ReadOnly Property VersicherungssteuerSatz() As Decimal
        Get
            Return m_Haupttarif.VersicherungssteuerSatz_FE
        End Get
    End Property

    Public ReadOnly Property BeitragTerror() As Decimal
        Get
            ' An inactive product yields zero, so the terror premium drops out of tax and all
            ' totals.
            If ProduktAktiv = False Then Return 0

            ' VSU 200000 and BSTerror 0.5 give 200000*0.5/1000 = 100.00.
            Return clsPraemien.Round((VSU * BSTerror) / 1000, 2)
        End Get
    End Property

    ''' <summary>Versicherungssteuer</summary>
    Public Overrides ReadOnly Property VersicherungssteuerBetrag() As Decimal
        Get
            Return clsPraemien.Round((NettojahresBeitrag + BeitragTerror) * VersicherungssteuerSatz, 2)
        End Get
    End Property

    ''' <summary>Gesamtbeitrag inklusive Versicherungssteuer</summary>
    Public Overrides ReadOnly Property BruttojahresBeitrag() As Decimal
        Get
            Return NettojahresBeitrag + BeitragTerror + VersicherungssteuerBetrag
        End Get
    End Property

    ''' <summary>Nettozahlbeitrag</summary>
    ''' <remarks>inkl. Versicherungssteuer, inkl. Zahlweisezuschlag, inkl. Rundung Prämie, gerundet auf 2 Stellen</remarks>
    Public Overrides ReadOnly Property Nettozahlbeitrag() As Decimal
        Get
            ' Net 900 plus terror 100 with a 3% surcharge rounds to 1030.00 first; an interval of
            ' 4 then gives 257.50.
            Return clsPraemien.Round(clsPraemien.Round((NettojahresBeitrag + BeitragTerror) * (1 + ZahlweiseZuschlagSatz), 2) / CInt(ZahlweiseIntervall), 2)
        End Get
    End Property

    Public Sub New()
        MyBase.New()
        ' Set after MyBase.New, so it replaces any value the base constructor assigns.
        Genauigkeit = 5
    End Sub
End Class

''' <summary>
''' Holds fixed discount, instalment surcharge and insurance tax rates in read-only fields and
''' exposes them through read-only properties. ElementValue reads further decimal values by building
''' a path below /Haupttarif, passing it to ReadNode and converting the result with MyDec. If
''' reading or converting fails, ElementValue returns 0 instead of raising an error.
''' </summary>
Public Class clsTarif
#Region "Public Properties"
    Public ReadOnly Property DauernachlassSatz() As Decimal
        Get
            Return m_DauernachlassSatz
        End Get
    End Property

    Public ReadOnly Property BuendelnachlassSatz() As Decimal
        Get
            Return m_BuendelnachlassSatz
        End Get
    End Property

    Public ReadOnly Property ExistenzgruendernachlassSatz() As Decimal
        Get
            Return m_ExistenzgruendernachlassSatz
        End Get
    End Property

    Public ReadOnly Property RatenzuschlagsatzMTL() As Decimal
        Get
            Return m_RatenzuschlagsatzMTL
        End Get
    End Property

    Public ReadOnly Property RatenzuschlagsatzQWS() As Decimal
        Get
            Return m_RatenzuschlagsatzQWS
        End Get
    End Property

    Public ReadOnly Property RatenzuschlagsatzHBJ() As Decimal
        Get
            Return m_RatenzuschlagsatzHBJ
        End Get
    End Property

    Public ReadOnly Property RatenzuschlagsatzJHRL() As Decimal
        Get
            Return m_RatenzuschlagsatzJHRL
        End Get
    End Property

    Public ReadOnly Property VersicherungssteuerSatz() As Decimal
        Get
            Return m_VersicherungssteuerSatz
        End Get
    End Property

    Public ReadOnly Property VersicherungssteuerSatz_FE() As Decimal
        Get
            Return m_VersicherungssteuerSatz_FE
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The path takes the form /Haupttarif/sKnoten/sElement. Because every exception is caught, a
    ''' missing or unreadable element returns 0, which looks the same as a stored 0.
    ''' </summary>
    Public Function ElementValue(ByVal sKnoten As String, ByVal sElement As String) As Decimal
        Try
            ElementValue = MyDec(ReadNode(String.Format("/Haupttarif/{0}/{1}", sKnoten, sElement)))
        Catch ex As Exception
            ElementValue = 0
        End Try
    End Function

    Public Function ElementValue(ByVal sKnoten As String, ByVal sParameter As String, ByVal sKriterium As String, ByVal sElement As String) As Decimal
        Try
            ElementValue = MyDec(ReadNode(String.Format("/Haupttarif/{0}[@{1}='{2}']/{3}", sKnoten, sParameter, sKriterium, sElement)))
        Catch ex As Exception
            ElementValue = 0
        End Try
    End Function

#Region "Constructor"
    ''' <summary>
    ''' All fields are set in their own declarations, so the constructor has nothing to do.
    ''' </summary>
    Public Sub New()

    End Sub
#End Region

#Region "Readonly-Variables"
    ''' <summary>
    ''' The Decimal constructor divides the 96-bit integer built from the first three arguments by
    ''' ten to the power of the last argument. For example, 19 with scale 2 gives 0.19.
    ''' </summary>
    Private ReadOnly m_VersicherungssteuerSatz As Decimal = New Decimal(19, 0, 0, False, 2)
    Private ReadOnly m_VersicherungssteuerSatz_FE As Decimal = New Decimal(132, 0, 0, False, 3)
    Private ReadOnly m_VersicherungssteuerSatz_WGB As Decimal = New Decimal(1634, 0, 0, False, 4)

    Private ReadOnly m_RatenzuschlagsatzHBJ As Decimal = 0.03D '--> jetzt in clsBedingungen
    Private ReadOnly m_RatenzuschlagsatzQWS As Decimal = 0.05D '--> jetzt in clsBedingungen
    Private ReadOnly m_RatenzuschlagsatzMTL As Decimal = 0.05D '--> jetzt in clsBedingungen
    Private ReadOnly m_RatenzuschlagsatzJHRL As Decimal = 0D '--> jetzt in clsBedingungen
    Private ReadOnly m_DauernachlassSatz As Decimal = 0.1D
    Private ReadOnly m_ExistenzgruendernachlassSatz As Decimal = 0.25D
    Private ReadOnly m_BuendelnachlassSatz As Decimal = 0.1D
#End Region

End Class

Option Explicit On

Imports System.Globalization

''' <summary>
''' Numerisches Textfeld. EditValue ist der Text im Zahlenformat der Landeseinstellung (z.B.
''' "12.345,60"), DecimalValue der Wert dazu. Ein leeres oder nicht numerisches Feld hat den Wert 0.
''' </summary>
Public Class hiTextbox
    Inherits DevExpress.XtraEditors.TextEdit

#Region "Wert"
    Public Overridable Property DecimalValue() As Decimal
        Get
            Dim dWert As Decimal
            LeseZahl(MyBase.EditValue, dWert)
            Return dWert
        End Get
        Set(ByVal Value As Decimal)
            EditValue = Value
        End Set
    End Property

    ''' <summary>
    ''' Zugewiesene Zahlen und numerische Texte werden als formatierter Text abgelegt, ein leerer
    ''' Wert als "". Ein nicht numerischer Text bleibt stehen, wie er ist.
    ''' </summary>
    Public Overrides Property EditValue() As Object
        Get
            Return MyBase.EditValue
        End Get
        Set(ByVal Value As Object)
            MyBase.EditValue = Aufbereiten(Value)
        End Set
    End Property

    ''' <summary>
    ''' Der Wert ist Text: ein numerisches Anzeigeformat der Properties greift darauf nicht.
    ''' </summary>
    Protected Overrides ReadOnly Property DisplayText() As String
        Get
            If MyBase.EditValue Is Nothing OrElse TypeOf MyBase.EditValue Is DBNull Then Return ""
            Return CStr(MyBase.EditValue)
        End Get
    End Property
#End Region

#Region "Umwandlung"
    Protected Function IstLeer() As Boolean
        Return IstLeer(MyBase.EditValue)
    End Function

    Protected Shared Function IstLeer(ByVal oWert As Object) As Boolean
        If oWert Is Nothing OrElse TypeOf oWert Is DBNull Then Return True
        Return TypeOf oWert Is String AndAlso CStr(oWert).Trim = ""
    End Function

    ''' <summary>
    ''' Liest eine Zahl aus einem Wert oder Text in der Landeseinstellung ("12.345,6" ergibt 12345,6;
    ''' Währungszeichen werden überlesen). Gibt False zurück, wenn der Wert leer oder nicht numerisch
    ''' ist; dWert ist dann 0.
    ''' </summary>
    Protected Shared Function LeseZahl(ByVal oWert As Object, ByRef dWert As Decimal) As Boolean
        dWert = 0
        If IstLeer(oWert) Then Return False
        Try
            If TypeOf oWert Is String Then
                Dim sText As String = CStr(oWert).Replace("€", "").Replace("EUR", "").Replace(ChrW(160), " ").Trim
                Return Decimal.TryParse(sText, NumberStyles.Number, CultureInfo.CurrentCulture, dWert)
            End If
            If TypeOf oWert Is Boolean Then Return False
            dWert = Convert.ToDecimal(oWert, CultureInfo.CurrentCulture)
            Return True
        Catch ex As Exception
            Debug.Print(ex.Message)
            dWert = 0
            Return False
        End Try
    End Function

    ''' <summary>Der Text, mit dem ein Wert im Feld steht.</summary>
    Protected Overridable Function Formatieren(ByVal dWert As Decimal) As String
        Return dWert.ToString("n2", CultureInfo.CurrentCulture)
    End Function

    Protected Function Aufbereiten(ByVal oWert As Object) As Object
        Dim dWert As Decimal
        If IstLeer(oWert) Then Return ""
        If LeseZahl(oWert, dWert) Then Return Formatieren(dWert)
        Return CStr(oWert)
    End Function
#End Region

End Class

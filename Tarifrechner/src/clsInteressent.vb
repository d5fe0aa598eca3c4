''' <summary>
''' Holds one prospect's personal, company, address, contact and bank details as plain properties,
''' and gives each new instance an ID from IDnumber as it is created.
''' </summary>
Public Class clsInteressent

#Region "Properties"
    ''' <summary>
    ''' Has no initializer because the constructor assigns it.
    ''' </summary>
    Public Property ID As String
    ''' <summary>
    ''' This and the other text properties start as empty strings rather than Nothing, so members
    ''' such as Length or Trim can be called on a fresh instance without a null check.
    ''' </summary>
    Public Property InteressentAnrede As String = ""
    Public Property InteressentTitel As String = ""
    Public Property InteressentVorname As String = ""
    Public Property InteressentName As String = ""
    Public Property InteressentNamenszusatz As String = ""
    ''' <summary>
    ''' Has no initializer, so until it is set it holds DateTime.MinValue.
    ''' </summary>
    Public Property InteressentGeburtsdatum As DateTime
    Public Property InteressentStaatsangehörigkeit As String = ""
    Public Property InteressentFamilienstand As String = ""
    Public Property InteressentSteuerID As String = ""
    Public Property InteressentGeburtsname As String = ""
    Public Property InteressentGeburtsort As String = ""
    Public Property InteressentGeburtsland As String = ""
    Public Property InteressentFirma1 As String = ""
    Public Property InteressentFirma2 As String = ""
    Public Property InteressentGeschaeftsfuehrer As String = ""
    Public Property InteressentRechtsform As String = ""
    Public Property InteressentHandelsregister As String = ""
    Public Property InteressentBranche As String = ""
    Public Property AnschriftStrasse As String = ""
    Public Property AnschriftZusatz As String = ""
    Public Property AnschriftPLZ As String = ""
    Public Property AnschriftOrt As String = ""
    Public Property AnschriftLand As String = ""
    Public Property Telefon As String = ""
    Public Property Mobil As String = ""
    Public Property EMail As String = ""
    Public Property BankIBAN As String = ""
    Public Property BankBIC As String = ""
    Public Property BankNameOrt As String = ""

#End Region

    Public Sub New()
        ' IDnumber is called once for each new instance, before any caller can read ID.
        ID = IDnumber()

    End Sub

End Class

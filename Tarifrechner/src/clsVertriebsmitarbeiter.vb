' Keeps an in-memory, 1-based list of sales staff records whose fields are all strings, plus a
' current-record cursor that every indexed property uses when no index is passed. LoadFromXML
' fills the list from VERTRIEBSMITARBEITER.XML. It looks first in the configured or application
' directory, then in the user's application-data folder, and moves the cursor to the record whose
' User field matches the Windows login. SaveToXML rebuilds the whole file from the list through
' ArrayToString and writes it to the same place, falling back to application data if the write
' fails. Add, Delete and a successful load each resize the array so its upper bound equals the
' record count, which keeps index 0 unused.
Imports System.Xml
Public Class clsVertriebsmitarbeiter

#Region "Variables"

    ' Struktur
    Private Structure typeVertriebsmitarbeiter
        ''' <summary>
        ''' One record per staff member; after a ReDim every field is Nothing until a setter or the
        ''' loader fills it.
        ''' </summary>
        Dim Name                    As String
        Dim Vorname                 As String
        Dim Telefon                 As String
        Dim Telefax                 As String
        Dim Mobil                   As String
        Dim EMail                   As String
        Dim User                    As String
        Dim Anschrift1              As String
        Dim Anschrift2              As String
        Dim Anschrift3              As String
        Dim Internet                As String
        Dim Vertrieb                As String
        Dim VermittlerNr            As String
        Dim Agentur                 As String
        Dim Partnerfeld             As String
        Dim VDBezirk                As String
        Dim Kooperationspartner     As String
        Dim Logo                    As String
    End Structure

    'Variables
    Dim matVertriebsmitarbeiter()   As typeVertriebsmitarbeiter
    ''' <summary>
    ''' Number of records, which is also the highest valid index, because element 0 of the array is
    ''' never used for data.
    ''' </summary>
    Dim miAnzVertriebsmitarbeiter   As Integer = 0
    ''' <summary>
    ''' Index of the record whose User matched the login during the last load, or -1 if none
    ''' matched; it is only set inside LoadFromXML.
    ''' </summary>
    Dim miAktuellerUser            As Short = -1
    ''' <summary>
    ''' Set to True by the User setter or by LoadFromXML when a record matches the login; no shown
    ''' code sets it back to False.
    ''' </summary>
    Dim mbUserFound                 As Boolean = False
    ''' <summary>
    ''' Current record, used as the index by every property called without one; it is 1 after a
    ''' load, -1 when no file was found, and can drop to 0 after deleting the last record.
    ''' </summary>
    Dim miPosition                  As Integer

#End Region

#Region "Properties"

    ''' <summary>
    ''' Reports whether any record's User matched the current Windows login.
    ''' </summary>
    Public ReadOnly Property BenutzerErkannt() As Boolean
        Get
            Return mbUserFound
        End Get
    End Property
    Public Property Position() As Integer
        Get
            Return miPosition
        End Get
        Set(ByVal Value As Integer)
            ' A value past the end does not move to that index but appends one empty record and
            ' moves there; e.g. with 3 records, Position = 7 gives 4 records and Position 4.
            If Value > miAnzVertriebsmitarbeiter Then
                AddVertriebsmitarbeiter()
            ElseIf Value < 1 Then
                ' Values below 1 are clamped to 1, even when the list is empty.
                miPosition = 1
            Else
                miPosition = Value
            End If
        End Set
    End Property
    Public ReadOnly Property Anzahl() As Integer
        Get
            Anzahl = miAnzVertriebsmitarbeiter
        End Get
    End Property

    ' Properties
    Public Property Name(Optional ByVal iPosition As Integer = -1) As String
        Get
            ' -1 is the sentinel for "no index given", so the current Position is used; the same
            ' pattern is repeated in every indexed property below.
            If iPosition = -1 Then iPosition = Position
            ' An index outside the array, or an array not yet created, raises an exception here,
            ' and the getter turns it into an empty string instead.
            Try
                Return matVertriebsmitarbeiter(iPosition).Name
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            ' Unlike the getter, the setter has no Try, so writing to an index beyond the array's
            ' upper bound throws to the caller.
            matVertriebsmitarbeiter(iPosition).Name = Value
        End Set
    End Property
    Public Property Vorname(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Vorname
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Vorname = Value
        End Set
    End Property
    Public Property Telefon(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Telefon
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Telefon = Value
        End Set
    End Property
    Public Property Telefax(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Telefax
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Telefax = Value
        End Set
    End Property
    Public Property Mobil(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Mobil
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Mobil = Value
        End Set
    End Property
    Public Property EMail(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).EMail
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).EMail = Value
        End Set
    End Property
    Public Property User(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).User
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).User = Value
            ' This check is case-sensitive against the uppercased login, so a stored value only
            ' counts if it is written in capitals; LoadFromXML runs its own case-insensitive check
            ' afterwards.
            If matVertriebsmitarbeiter(iPosition).User = My.User.Name.ToUpper Then mbUserFound = True
        End Set
    End Property
    Public Property Anschrift1(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Anschrift1
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Anschrift1 = Value
        End Set
    End Property
    Public Property Anschrift2(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Anschrift2
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Anschrift2 = Value
        End Set
    End Property
    Public Property Anschrift3(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Anschrift3
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Anschrift3 = Value
        End Set
    End Property
    Public Property Internet(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Internet
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Internet = Value
        End Set
    End Property
    Public Property Vertrieb(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Vertrieb
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Vertrieb = Value
        End Set
    End Property
    Public Property Agentur(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Agentur
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Agentur = Value
        End Set
    End Property
    Public ReadOnly Property Agentur6(Optional ByVal iPosition As Integer = -1) As String
        Get
            Try
                If iPosition = -1 Then iPosition = Position
                Try
                    ' Pads with six underscores and keeps the first six characters, so "AB12"
                    ' becomes "AB12__" and "ABCDEFGH" becomes "ABCDEF"; an unset field gives
                    ' "______".
                    Return (matVertriebsmitarbeiter(iPosition).Agentur + "______").Substring(0, 6)
                Catch ex As Exception
                    Return "______"
                End Try
            Catch ex As Exception
                ' The outer handler returns the same placeholder as the inner one, so callers
                ' always get six characters back.
                Return "______"
            End Try
        End Get
    End Property
    Public Property VermittlerNr(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).VermittlerNr
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).VermittlerNr = Value
        End Set
    End Property
    Public Property Partnerfeld(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Partnerfeld
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Partnerfeld = Value
        End Set
    End Property
    Public Property VDBezirk(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).VDBezirk
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).VDBezirk = Value
        End Set
    End Property
    Public Property Kooperationspartner(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                Return matVertriebsmitarbeiter(iPosition).Kooperationspartner
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(ByVal Value As String)
            If iPosition = -1 Then iPosition = Position
            matVertriebsmitarbeiter(iPosition).Kooperationspartner = Value
        End Set
    End Property
    Public ReadOnly Property Vertriebsmitarbeiter(Optional ByVal iPosition As Integer = -1) As String
        Get
            If iPosition = -1 Then iPosition = Position
            Try
                ' Builds the "Name, Vorname" display form, e.g. "A, B"; MitarbeiterVorhanden
                ' compares against exactly this format, so the two must stay in step.
                Return String.Format("{0}, {1}", matVertriebsmitarbeiter(iPosition).Name, matVertriebsmitarbeiter(iPosition).Vorname)
            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property
    Public ReadOnly Property MitarbeiterVorhanden(ByVal sMitarbeiter As String) As Boolean
        Get
            Dim i As Integer
            Dim b As Boolean
            ' An empty name is treated as present, so an unfilled selection passes the check.
            If sMitarbeiter = "" Then Return True
            For i = 1 To miAnzVertriebsmitarbeiter
                ' Every record is compared and the results are ORed together, with no early exit;
                ' the result is True if any record's "Name, Vorname" equals the argument exactly,
                ' including case and the comma-space separator.
                b = b Or sMitarbeiter = String.Format("{0}, {1}", matVertriebsmitarbeiter(i).Name, _
                                                      matVertriebsmitarbeiter(i).Vorname)
            Next i
            Return b
        End Get
    End Property
#End Region
    'verwaltung
    Public Sub AddVertriebsmitarbeiter()
        ' ReDim Preserve keeps the existing records, and the new last element starts with every
        ' field set to Nothing.
        miAnzVertriebsmitarbeiter = miAnzVertriebsmitarbeiter + 1
        ReDim Preserve matVertriebsmitarbeiter(miAnzVertriebsmitarbeiter)
        ' The cursor moves to the new record, so the property setters called without an index fill
        ' it in.
        miPosition = miAnzVertriebsmitarbeiter
    End Sub
    Public Sub DeleteVertriebsmitarbeiter()
        Dim i As Integer
        ' Each field from the cursor onward is moved down by one; e.g. with 3 records and Position
        ' 2, record 3 is copied into slot 2, and the loop body does not run at all when the last
        ' record is deleted.
        For i = miPosition To miAnzVertriebsmitarbeiter - 1
            Name(i) = Name(i + 1)
            Vorname(i) = Vorname(i + 1)
            Telefon(i) = Telefon(i + 1)
            Telefax(i) = Telefax(i + 1)
            EMail(i) = EMail(i + 1)
            Mobil(i) = Mobil(i + 1)
            ' Copying through the User setter can set mbUserFound if the moved value matches the
            ' login.
            User(i) = User(i + 1)
            Anschrift1(i) = Anschrift1(i + 1)
            Anschrift2(i) = Anschrift2(i + 1)
            Anschrift3(i) = Anschrift3(i + 1)
            Internet(i) = Internet(i + 1)
            Vertrieb(i) = Vertrieb(i + 1)
            VermittlerNr(i) = VermittlerNr(i + 1)
            Agentur(i) = Agentur(i + 1)
            Partnerfeld(i) = Partnerfeld(i + 1)
            VDBezirk(i) = VDBezirk(i + 1)
            Kooperationspartner(i) = Kooperationspartner(i + 1)
        Next i
        miAnzVertriebsmitarbeiter = miAnzVertriebsmitarbeiter - 1
        ' Shrinking the array drops the last slot, which after the shift only holds a duplicate of
        ' the record before it.
        ReDim Preserve matVertriebsmitarbeiter(miAnzVertriebsmitarbeiter)
        ' Keeps the cursor inside the list; deleting record 3 of 3 leaves Position 2, and deleting
        ' the only record leaves Position 0.
        If miPosition > miAnzVertriebsmitarbeiter Then miPosition = miAnzVertriebsmitarbeiter
    End Sub
    ' Import Export
    Public Sub LoadFromXML()
        Dim oXml As New XmlDocument
        Dim File As String
        Dim iCnt As Integer

        ' With no resolver, the XmlDocument does not fetch external DTDs or entities referenced by
        ' the file.
        oXml.XmlResolver = Nothing
        File = My.Application.Info.DirectoryPath + "\VERTRIEBSMITARBEITER.XML"
        ' A non-empty setting replaces the application directory; the file name is appended
        ' directly, so ValidPath is relied on to return the folder with its trailing separator.
        If My.Settings.Verzeichnis_Vertriebsmitarbeiter <> "" Then File = mdlCommonFunction.ValidPath(My.Settings.Verzeichnis_Vertriebsmitarbeiter) + "VERTRIEBSMITARBEITER.XML"
        ' Dir returns an empty string when the file does not exist, which triggers the fallback to
        ' the user's application-data folder.
        If Dir(File) = "" Then
            File = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\VERTRIEBSMITARBEITER.XML"
            If Dir(File) = "" Then
                ' With no file in either place the count becomes 0 and the cursor -1, but the
                ' existing array is left as it is.
                miAnzVertriebsmitarbeiter = 0
                miPosition = -1
                Exit Sub
            End If
        End If
        oXml.Load(File)

        ' The stored count is converted implicitly from the element text; a missing Anzahl node or
        ' non-numeric text throws here, since error trapping only starts further down.
        miAnzVertriebsmitarbeiter = oXml.SelectSingleNode("/RENTADOR/Vertriebsmitarbeiter/Anzahl").InnerText
        ' ReDim without Preserve discards any records already in memory and creates empty slots 0
        ' to the count.
        ReDim matVertriebsmitarbeiter(miAnzVertriebsmitarbeiter)
        miPosition = 1
        miAktuellerUser = -1
        ' From here on, a missing element makes its InnerText call fail and the statement is
        ' skipped, so that field keeps its value (Nothing) and the loop goes on with the next
        ' field.
        On Error Resume Next
        For iCnt = 1 To miAnzVertriebsmitarbeiter
            Name(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Name", iCnt)).InnerText
            Vorname(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Vorname", iCnt)).InnerText
            Telefon(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Telefon", iCnt)).InnerText
            Telefax(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Telefax", iCnt)).InnerText
            Mobil(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Mobil", iCnt)).InnerText
            EMail(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/EMail", iCnt)).InnerText
            User(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/User", iCnt)).InnerText
            Anschrift1(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Anschrift1", iCnt)).InnerText
            Anschrift2(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Anschrift2", iCnt)).InnerText
            Anschrift3(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Anschrift3", iCnt)).InnerText
            Internet(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Internet", iCnt)).InnerText
            Vertrieb(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Vertrieb", iCnt)).InnerText
            ' A Vertrieb value equal to the short literal is widened to the longer label, so older
            ' files load with the same value that newer ones store.
            If Vertrieb(iCnt) = "Rentador" Then Vertrieb(iCnt) = "Rentador Vertrieb"
            VermittlerNr(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/VermittlerNr", iCnt)).InnerText
            Agentur(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Agentur", iCnt)).InnerText
            Partnerfeld(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Partnerfeld", iCnt)).InnerText
            VDBezirk(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/VDBezirk", iCnt)).InnerText
            Kooperationspartner(iCnt) = oXml.SelectSingleNode(String.Format("/RENTADOR/Vertriebsmitarbeiter/Mitarbeiter_{0}/Kooperationspartner", iCnt)).InnerText
            ' Unlike the User setter, this compares both sides in upper case; if several records
            ' match, each one overwrites the previous, so the last match wins.
            If User(iCnt).ToUpper = My.User.Name.ToUpper Then
                miAktuellerUser = iCnt
                miPosition = iCnt
                mbUserFound = True
            End If
        Next iCnt
        ' Leaves the cursor on the matched record; without a match it stays at 1.
        If miAktuellerUser > 0 Then miPosition = miAktuellerUser
    End Sub
    Public Sub SaveToXML()
        Dim File As String

        Dim sXml As String = ""
        ' The target path is resolved the same way as in LoadFromXML, but without an existence
        ' check, since the file is created or overwritten.
        File = My.Application.Info.DirectoryPath + "\VERTRIEBSMITARBEITER.XML"
        If My.Settings.Verzeichnis_Vertriebsmitarbeiter <> "" Then File = mdlCommonFunction.ValidPath(My.Settings.Verzeichnis_Vertriebsmitarbeiter) + "VERTRIEBSMITARBEITER.XML"
        sXml = "<?xml version=""1.0"" encoding=""ISO-8859-1"" standalone=""yes""?>"
        ' The declaration says UTF-8, which matches the encoding passed to the writer below.
        sXml = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>"
        sXml &= "<RENTADOR>"
        sXml &= String.Format("<Produkt>{0}</Produkt>", "Vertriebsmitarbeiter")
        ' The Tarif element holds today's date as dd.MM.yyyy, while Datum below uses the
        ' culture-dependent default format of Today.
        sXml &= String.Format("<Version><Anwendung>{0}</Anwendung><Tarif>{1}</Tarif></Version>", My.Application.Info.Version.ToString, Today.ToString("dd.MM.yyyy"))
        sXml &= String.Format("<Anwender>{0}</Anwender>", My.User.Name)
        sXml &= String.Format("<Datum>{0}</Datum>", Today.ToString)
        ' ArrayToString fills {0} and the count fills {1}; the loader reads this Anzahl to decide
        ' how many Mitarbeiter_n blocks to read.
        sXml &= String.Format("<Vertriebsmitarbeiter><Anzahl>{1}</Anzahl>{0}</Vertriebsmitarbeiter>", ArrayToString, miAnzVertriebsmitarbeiter)
        sXml &= "</RENTADOR>"
        Try
            ' Append is False, so the whole file is replaced by the new content.
            Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(File, False, System.Text.Encoding.UTF8)
            objWriter.Write(sXml)
            objWriter.Close()
            objWriter = Nothing
        Catch ex As Exception
            Try
                ' The same fallback folder that LoadFromXML checks second, so a file saved here
                ' after a failed write is still found at the next load.
                File = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\VERTRIEBSMITARBEITER.XML"
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(File, False, System.Text.Encoding.UTF8)
                objWriter.Write(sXml)
                objWriter.Close()
                objWriter = Nothing
            Catch exe As Exception
                ' The error is only shown to the user; the in-memory list remains unchanged.
                MsgBox(exe.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Serialises records 1 to the count as Mitarbeiter_n blocks, using the element names the
    ''' loader's XPath expressions expect, so a renamed tag would no longer load.
    ''' </summary>
    Private Function ArrayToString() As String
        Dim iCnt As Integer
        Dim DataBuffer As String = ""
        For iCnt = 1 To miAnzVertriebsmitarbeiter
            DataBuffer &= String.Format("<Mitarbeiter_{0}>", iCnt)
            ' Each value is passed through mdlCommonFunction.ParseAttributeValue before it is
            ' placed between the tags.
            DataBuffer &= String.Format("<Name>{0}</Name>", mdlCommonFunction.ParseAttributeValue(Name(iCnt)))
            DataBuffer &= String.Format("<Vorname>{0}</Vorname>", mdlCommonFunction.ParseAttributeValue(Vorname(iCnt)))
            DataBuffer &= String.Format("<Telefon>{0}</Telefon>", mdlCommonFunction.ParseAttributeValue(Telefon(iCnt)))
            DataBuffer &= String.Format("<Telefax>{0}</Telefax>", mdlCommonFunction.ParseAttributeValue(Telefax(iCnt)))
            DataBuffer &= String.Format("<Mobil>{0}</Mobil>", mdlCommonFunction.ParseAttributeValue(Mobil(iCnt)))
            DataBuffer &= String.Format("<EMail>{0}</EMail>", mdlCommonFunction.ParseAttributeValue(EMail(iCnt)))
            DataBuffer &= String.Format("<User>{0}</User>", mdlCommonFunction.ParseAttributeValue(User(iCnt)))
            DataBuffer &= String.Format("<Anschrift1>{0}</Anschrift1>", mdlCommonFunction.ParseAttributeValue(Anschrift1(iCnt)))
            DataBuffer &= String.Format("<Anschrift2>{0}</Anschrift2>", mdlCommonFunction.ParseAttributeValue(Anschrift2(iCnt)))
            DataBuffer &= String.Format("<Anschrift3>{0}</Anschrift3>", mdlCommonFunction.ParseAttributeValue(Anschrift3(iCnt)))
            DataBuffer &= String.Format("<Internet>{0}</Internet>", mdlCommonFunction.ParseAttributeValue(Internet(iCnt)))
            DataBuffer &= String.Format("<Vertrieb>{0}</Vertrieb>", mdlCommonFunction.ParseAttributeValue(Vertrieb(iCnt)))
            DataBuffer &= String.Format("<VermittlerNr>{0}</VermittlerNr>", mdlCommonFunction.ParseAttributeValue(VermittlerNr(iCnt)))
            DataBuffer &= String.Format("<Agentur>{0}</Agentur>", mdlCommonFunction.ParseAttributeValue(Agentur(iCnt)))
            DataBuffer &= String.Format("<Partnerfeld>{0}</Partnerfeld>", mdlCommonFunction.ParseAttributeValue(Partnerfeld(iCnt)))
            DataBuffer &= String.Format("<VDBezirk>{0}</VDBezirk>", mdlCommonFunction.ParseAttributeValue(VDBezirk(iCnt)))
            DataBuffer &= String.Format("<Kooperationspartner>{0}</Kooperationspartner>", mdlCommonFunction.ParseAttributeValue(Kooperationspartner(iCnt)))
            ' The closing tag must carry the same index as the opening tag for the file to stay
            ' well-formed XML.
            DataBuffer &= String.Format("</Mitarbeiter_{0}>", iCnt)
        Next iCnt
        Return DataBuffer
    End Function
    Public Sub ImportFromXML()
    End Sub
    Public Sub ExportToXML()
    End Sub
End Class

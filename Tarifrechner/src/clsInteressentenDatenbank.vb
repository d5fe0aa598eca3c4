' Keeps a list of prospects in memory and mirrors it to one XML file in the folder given by
' Verzeichnis_Interessenten. The constructor calls LoadDatabase, which reads the file's
' Interessenten element and appends each accepted entry through AddInteressent without saving.
' Later Add, Edit and Del calls change the array and, unless told not to, rewrite the whole file
' through SaveDatabase and GetSaveXML. Loading and saving pick fields by the same three Anrede
' cases, so the elements one writes are the ones the other reads back. GetTable builds a DataSet
' for display straight from the file, not from the in-memory list.
Imports System.Xml

Public Class clsInteressentenDatenbank

#Region "Class-Variablen"
    ''' <summary>
    ''' Entries live at indexes 1 to m_anzInteressent and Add and Del leave slot 0 unused, so after
    ''' each ReDim the array's upper bound equals the count.
    ''' </summary>
    Private m_arrInteressent() As clsInteressent
    ''' <summary>
    ''' Kept as Int16, so adding a 32768th entry overflows and throws.
    ''' </summary>
    Private m_anzInteressent As Int16   ' anzahl Interessenten
    ''' <summary>
    ''' Set by LoadDatabase only when the file exists, and keeps its previous value when the file is
    ''' absent; while True, SaveDatabase refuses to write.
    ''' </summary>
    Private m_bDateiUnlesbar As Boolean
#End Region

#Region "Class-Properties und -Methoden"
    Public ReadOnly Property AnzahlInteressenten() As Int16
        Get
            Return m_anzInteressent
        End Get
    End Property

    ''' <summary>
    ''' Accepts the 1-based positions 1 to AnzahlInteressenten, matching the array layout; 0,
    ''' negative or too-large positions give Nothing instead of an exception.
    ''' </summary>
    Public Function GetInteressent(ByVal iInteressent As Int16) As clsInteressent
        If iInteressent < 1 Then Return Nothing
        If iInteressent > m_anzInteressent Then Return Nothing
        Return m_arrInteressent(iInteressent)
    End Function

    ''' <summary>
    ''' Grows the array by one slot and stores the entry at the new last position, which is
    ''' returned: with 4 entries the new one lands at 5 and 5 is returned. Passing bSave False skips
    ''' the file write, which LoadDatabase relies on.
    ''' </summary>
    Public Function AddInteressent(ByVal oNewInteressent As clsInteressent, Optional ByVal bSave As Boolean = True) As Int16
        m_anzInteressent += 1
        ReDim Preserve m_arrInteressent(m_anzInteressent)
        m_arrInteressent(m_anzInteressent) = oNewInteressent
        If bSave Then SaveDatabase()
        Return m_anzInteressent
    End Function

    ''' <summary>
    ''' The caller must pass a position from 1 to AnzahlInteressenten; the entry there is replaced
    ''' and the same position is returned.
    ''' </summary>
    Public Function EditInteressent(ByVal iInteressent As Int16, ByVal oNewInteressent As clsInteressent, Optional ByVal bSave As Boolean = True) As Int16
        m_arrInteressent(iInteressent) = oNewInteressent
        If bSave Then SaveDatabase()
        Return iInteressent
    End Function

    ''' <summary>
    ''' Closes the gap by shifting later entries down one slot and then shrinking the array. With 3
    ''' entries, deleting 2 copies slot 3 into slot 2 and leaves a count of 2, so positions held by
    ''' callers above the deleted one move down by one. The file is always rewritten.
    ''' </summary>
    Public Function DelInteressent(ByVal iInteressent As Int16) As Boolean
        If iInteressent < 1 Then Return False
        If iInteressent > m_anzInteressent Then Return False
        For indx As Int16 = iInteressent To m_anzInteressent - 1
            m_arrInteressent(indx) = m_arrInteressent(indx + 1)
        Next
        m_anzInteressent -= 1
        ReDim Preserve m_arrInteressent(m_anzInteressent)
        SaveDatabase()
        Return True
    End Function

    ''' <summary>
    ''' Returns the position of the single matching entry, 0 when several match and -1 when none
    ''' does, so callers must treat 0 as ambiguous rather than as a position.
    ''' </summary>
    Public Function SucheInteressent(ByVal sName As String, Optional ByVal sVorname As String = "", Optional ByVal sOrt As String = "", Optional ByVal dGeburtsdatum As Date = #1/1/1899#, Optional ByVal sPLZ As String = "") As Int16
        Dim indx As Int16
        Dim bFound As Boolean = False
        Dim iFound As Int16 = 0
        Dim iIndx As Int16
        indx = 0
        Do While indx < m_anzInteressent
            indx += 1
            With m_arrInteressent(indx)
                ' sName may hold either the surname or the ID. Each optional filter is ignored
                ' when left at its default: empty strings, and a birth date of #1/1/1899# or
                ' Nothing. VB's And and Or evaluate both sides, so every comparison runs for every
                ' entry.
                bFound = (sName = .InteressentName Or sName = .ID) _
                    And (sVorname = "" Or sVorname = .InteressentVorname) _
                    And (sOrt = "" Or sOrt = .AnschriftOrt) _
                    And (sPLZ = "" Or sPLZ = .AnschriftPLZ) _
                    And (dGeburtsdatum = #1/1/1899# Or dGeburtsdatum = Nothing Or dGeburtsdatum = .InteressentGeburtsdatum)
            End With
            If bFound Then iFound += 1
            ' Only the first match is remembered; later matches just raise the counter.
            If bFound And iFound = 1 Then iIndx = indx
        Loop
        ' Example: two entries with surname Meier and no Vorname filter give iFound 2 and return
        ' 0; adding Vorname "Hans" that fits only the one at position 3 returns 3.
        If iFound = 1 Then Return iIndx
        If iFound > 1 Then Return 0 ' multiple Findings
        Return -1
    End Function
    ''' <summary>
    ''' Same search and return codes as SucheInteressent, but sName is compared with Firma1 or the
    ''' ID and sVorname with Firma2; there is no birth date filter.
    ''' </summary>
    Public Function SucheInteressentFirma(ByVal sName As String, Optional ByVal sVorname As String = "", Optional ByVal sOrt As String = "", Optional ByVal sPLZ As String = "") As Int16
        Dim indx As Int16
        Dim bFound As Boolean = False
        Dim iFound As Int16 = 0
        Dim iIndx As Int16
        indx = 0
        Do While indx < m_anzInteressent
            indx += 1
            With m_arrInteressent(indx)
                bFound = (sName = .InteressentFirma1 Or sName = .ID) _
                    And (sVorname = "" Or sVorname = .InteressentFirma2) _
                    And (sPLZ = "" Or sPLZ = .AnschriftPLZ) _
                    And (sOrt = "" Or sOrt = .AnschriftOrt)
            End With
            If bFound Then iFound += 1
            If bFound And iFound = 1 Then iIndx = indx
        Loop
        If iFound = 1 Then Return iIndx
        If iFound > 1 Then Return 0 ' multiple Findings
        Return -1
    End Function

    ''' <summary>
    ''' Writes the whole list to the file, replacing its contents. Returns False without writing
    ''' when the file could not be read on loading.
    ''' </summary>
    Public Function SaveDatabase() As Boolean
        Dim sXML As String = ""
        ' Guards against replacing a file whose stored list could not be read with whatever
        ' partial list is currently in memory.
        If m_bDateiUnlesbar Then
            RentadorMsgBox("Die Interessentendatei konnte nicht gelesen werden und wird nicht überschrieben.", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            Return False
        End If
        sXML = "<?xml version=""1.0"" encoding=""ISO-8859-1"" standalone=""yes""?>"
        sXML = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>"            '  2.5.2011
        ' The root RENTADOR with its Interessenten child is the path LoadDatabase and GetTable
        ' select, so renaming either element breaks reading the file back.
        sXML &= "<RENTADOR>"
        sXML &= String.Format("<Produkt>{0}</Produkt>", My.Application.Info.ProductName)
        sXML &= String.Format("<Version><Anwendung>{0}</Anwendung></Version>", My.Application.Info.Version.ToString)
        sXML &= String.Format("<Anwender>{0}</Anwender>", My.User.Name)
        sXML &= String.Format("<Datum>{0}</Datum>", Today.ToString)
        sXML &= String.Format("<Interessenten>{0}</Interessenten>", GetSaveXML)
        sXML &= "</RENTADOR>"

        Dim sFileName As String
        ' LoadDatabase and GetTable build the same file name and folder, so all three places must
        ' change together.
        sFileName = ValidateFilename(String.Format("{0}{1}", "Interessentenverwaltung", ""), ".xml")
        SaveFile(sFileName, sXML, ValidPath(My.Settings.Verzeichnis_Interessenten), False)
        Return True
    End Function

    Public Function LoadDatabase()
        ' With this handler a failing statement is skipped and execution goes on with the next
        ' one, so an entry lacking an element keeps that property unset instead of stopping the
        ' whole load.
        On Error Resume Next
        Dim xmlDataDoc As XmlDocument
        Dim nodeList As XmlElement
        Dim elRoot As XmlElement
        Dim sFileName As String
        ' Starting from an empty one-slot array means a repeated call replaces the list instead of
        ' adding the file's entries a second time.
        m_anzInteressent = 0
        ReDim m_arrInteressent(m_anzInteressent)

        sFileName = ValidateFilename(String.Format("{0}{1}", "Interessentenverwaltung", ""), ".xml")
        xmlDataDoc = New XmlDocument()
        ' With no resolver, external DTDs and entities referenced by the file are not fetched
        ' while parsing.
        xmlDataDoc.XmlResolver = Nothing
        If My.Computer.FileSystem.FileExists(ValidPath(My.Settings.Verzeichnis_Interessenten) & sFileName) Then
            xmlDataDoc.Load(ValidPath(My.Settings.Verzeichnis_Interessenten) & sFileName)
            nodeList = xmlDataDoc.SelectSingleNode("/RENTADOR/Interessenten")
            ' A file that cannot be read or parsed is not saved over, so its stored entries are
            ' not replaced by an empty list.
            m_bDateiUnlesbar = nodeList Is Nothing
            For Each elRoot In nodeList.ChildNodes
                ' An entry is skipped only when Firma1 is empty and exactly one of Vorname and
                ' Name is filled; for example Vorname "Anna" with an empty Name and no Firma1 is
                ' dropped, while both empty or both filled are kept.
                If (elRoot.SelectSingleNode("Firma1").InnerText <> "") _
                    Or (elRoot.SelectSingleNode("Vorname").InnerText = "" And elRoot.SelectSingleNode("Name").InnerText = "") _
                    Or (elRoot.SelectSingleNode("Vorname").InnerText <> "" And elRoot.SelectSingleNode("Name").InnerText <> "") Then

                    ' Interessenten-Objekt anlegen und mit Daten des XML fuellen
                    Dim Interessent As New clsInteressent()
                    With Interessent
                        .ID = elRoot.SelectSingleNode("ID").InnerText
                        .InteressentAnrede = elRoot.SelectSingleNode("Anrede").InnerText
                        ' Anrede "Firma" reads the company fields, "ohne Anrede" reads only Firma1
                        ' and Firma2, and any other value, including empty, is treated as a
                        ' person.
                        Dim bCompanyAnrede As Boolean = .InteressentAnrede = "Firma"
                        Dim bNoCompanyAnrede As Boolean = .InteressentAnrede = "ohne Anrede"
                        Dim bPersonAnrede As Boolean = Not bCompanyAnrede And Not bNoCompanyAnrede
                        If bPersonAnrede Then
                            .InteressentTitel = elRoot.SelectSingleNode("Titel").InnerText
                            .InteressentVorname = elRoot.SelectSingleNode("Vorname").InnerText
                            .InteressentName = elRoot.SelectSingleNode("Name").InnerText
                            .InteressentNamenszusatz = elRoot.SelectSingleNode("Namenszusatz").InnerText
                            ' An empty date element leaves the birth date unset; otherwise the
                            ' text goes through VB's implicit String-to-Date conversion, which has
                            ' to accept the text that GetSaveXML wrote.
                            If elRoot.SelectSingleNode("Geburtsdatum").InnerText <> "" Then .InteressentGeburtsdatum = elRoot.SelectSingleNode("Geburtsdatum").InnerText
                            .InteressentStaatsangehörigkeit = elRoot.SelectSingleNode("Staatsangehörigkeit").InnerText ' 170920132
                            .InteressentFamilienstand = elRoot.SelectSingleNode("Familienstand").InnerText              ' 170920123
                            .InteressentSteuerID = elRoot.SelectSingleNode("SteuerID").InnerText                        ' 300720123
                            .InteressentGeburtsname = elRoot.SelectSingleNode("Geburtsname").InnerText                  ' 241020123
                            .InteressentGeburtsort = elRoot.SelectSingleNode("Geburtsort").InnerText                    ' 300720123
                            .InteressentGeburtsland = elRoot.SelectSingleNode("Geburtsland").InnerText                  ' 300720123
                        Else
                            If bCompanyAnrede Then
                                .InteressentFirma1 = elRoot.SelectSingleNode("Firma1").InnerText
                                .InteressentFirma2 = elRoot.SelectSingleNode("Firma2").InnerText

                                .InteressentRechtsform = elRoot.SelectSingleNode("Rechtsform").InnerText                    ' 170920123
                                .InteressentHandelsregister = elRoot.SelectSingleNode("Handelsregister").InnerText          ' 300720123
                                .InteressentBranche = elRoot.SelectSingleNode("Branche").InnerText                          ' 170920123

                            Else
                                If bNoCompanyAnrede Then
                                    ' wir verwenden Firma2
                                    ' ------------------------------------------------
                                    .InteressentFirma1 = elRoot.SelectSingleNode("Firma1").InnerText
                                    .InteressentFirma2 = elRoot.SelectSingleNode("Firma2").InnerText
                                    ' ------------------------------------------------
                                End If
                            End If
                        End If
                        .AnschriftStrasse = elRoot.SelectSingleNode("StrasseNr").InnerText
                        .AnschriftZusatz = elRoot.SelectSingleNode("Adresszusatz").InnerText
                        .AnschriftPLZ = elRoot.SelectSingleNode("PLZ").InnerText
                        .AnschriftOrt = elRoot.SelectSingleNode("Ort").InnerText
                        .AnschriftLand = elRoot.SelectSingleNode("Land").InnerText
                        ' Entries saved without a country are given Deutschland, which the next
                        ' save writes out.
                        If .AnschriftLand = "" Then .AnschriftLand = "Deutschland"
                        .Telefon = elRoot.SelectSingleNode("Telefon").InnerText
                        .Mobil = elRoot.SelectSingleNode("Mobil").InnerText
                        .EMail = elRoot.SelectSingleNode("EMail").InnerText
                        .BankIBAN = elRoot.SelectSingleNode("IBAN").InnerText
                        .BankBIC = elRoot.SelectSingleNode("BIC").InnerText
                        .BankNameOrt = elRoot.SelectSingleNode("Bank").InnerText
                    End With
                    ' bSave False keeps the load from rewriting the file once per entry it reads.
                    Me.AddInteressent(Interessent, False)
                End If
            Next
        End If
        Return True
    End Function

    Private Function GetSaveXML() As String
        Dim sXMLData As String = ""
        Dim iVal As Short

        ' Walks positions 1 to the count, matching the array's 1-based layout.
        For iVal = 1 To m_anzInteressent
            ' Each entry is built inside its own Try, so an exception while exporting one entry
            ' drops only that entry from the output and the loop goes on.
            Try
                Dim paramString As String = ""
                With m_arrInteressent(iVal)
                    paramString &= ExportValue("ID", .ID)
                    paramString &= ExportValue("Anrede", .InteressentAnrede)
                    ' These three cases and the elements written for each mirror LoadDatabase; a
                    ' field added on one side must be added on the other.
                    Dim bCompanyAnrede As Boolean = m_arrInteressent(iVal).InteressentAnrede = "Firma"
                    Dim bNoCompanyAnrede As Boolean = m_arrInteressent(iVal).InteressentAnrede = "ohne Anrede"
                    Dim bPersonAnrede As Boolean = Not bCompanyAnrede And Not bNoCompanyAnrede
                    If bPersonAnrede Then
                        paramString &= ExportValue("Titel", .InteressentTitel)
                        paramString &= ExportValue("Vorname", m_arrInteressent(iVal).InteressentVorname)
                        paramString &= ExportValue("Name", m_arrInteressent(iVal).InteressentName)
                        paramString &= ExportValue("Namenszusatz", m_arrInteressent(iVal).InteressentNamenszusatz)
                        ' The Date is written as its ToString text, which LoadDatabase converts
                        ' back to a Date.
                        paramString &= ExportValue("Geburtsdatum", .InteressentGeburtsdatum)
                        paramString &= ExportValue("Staatsangehörigkeit", m_arrInteressent(iVal).InteressentStaatsangehörigkeit) ' 170920132
                        paramString &= ExportValue("Familienstand", .InteressentFamilienstand)                                      ' 170920123
                        paramString &= ExportValue("SteuerID", .InteressentSteuerID)                                                ' 300720123
                        paramString &= ExportValue("Geburtsname", .InteressentGeburtsname)                                          ' 241020123
                        paramString &= ExportValue("Geburtsort", .InteressentGeburtsort)                                            ' 300720123
                        paramString &= ExportValue("Geburtsland", .InteressentGeburtsland)                                          ' 300720123
                    Else
                        If bCompanyAnrede Then
                            paramString &= ExportValue("Firma1", m_arrInteressent(iVal).InteressentFirma1)
                            paramString &= ExportValue("Firma2", m_arrInteressent(iVal).InteressentFirma2)

                            paramString &= ExportValue("Rechtsform", .InteressentRechtsform)                                        ' 170920123
                            paramString &= ExportValue("Handelsregister", .InteressentHandelsregister)                              ' 300720123
                            paramString &= ExportValue("Branche", .InteressentBranche)                                              ' 170920123

                        Else
                            If bNoCompanyAnrede Then
                                ' wir verwenden Firma2
                                ' ---------------------------------------------------------------
                                paramString &= ExportValue("Firma1", m_arrInteressent(iVal).InteressentFirma1)
                                paramString &= ExportValue("Firma2", m_arrInteressent(iVal).InteressentFirma2)
                                ' ---------------------------------------------------------------
                            End If
                        End If
                    End If
                    paramString &= ExportValue("StrasseNr", m_arrInteressent(iVal).AnschriftStrasse)
                    paramString &= ExportValue("Adresszusatz", m_arrInteressent(iVal).AnschriftZusatz)
                    paramString &= ExportValue("PLZ", m_arrInteressent(iVal).AnschriftPLZ)
                    paramString &= ExportValue("Ort", m_arrInteressent(iVal).AnschriftOrt)
                    paramString &= ExportValue("Land", m_arrInteressent(iVal).AnschriftLand)
                    paramString &= ExportValue("Telefon", m_arrInteressent(iVal).Telefon)
                    paramString &= ExportValue("Mobil", m_arrInteressent(iVal).Mobil)
                    paramString &= ExportValue("EMail", m_arrInteressent(iVal).EMail)
                    paramString &= ExportValue("IBAN", .BankIBAN)
                    paramString &= ExportValue("BIC", .BankBIC)
                    paramString &= ExportValue("Bank", m_arrInteressent(iVal).BankNameOrt)
                    ' Only entries with both Vorname and Name, or with Firma1, are written, so
                    ' saving removes the others from the file: a person with Name "Meier" and no
                    ' Vorname is gone after the next save. Because the company fields are exported
                    ' only for Anrede "Firma" or "ohne Anrede", a person entry passes here only
                    ' with both names.
                    If (m_arrInteressent(iVal).InteressentVorname <> "" And m_arrInteressent(iVal).InteressentName <> "") _
                        Or m_arrInteressent(iVal).InteressentFirma1 <> "" Then
                        ' Each entry's elements are wrapped in one Interessent element, one entry
                        ' per line.
                        sXMLData &= String.Format("<{1}>{0}</{1}>", paramString, "Interessent") & vbNewLine
                    End If
                End With
            Catch ex As Exception
                ' continue with next customer
            End Try
        Next
        Return sXMLData
    End Function

    Private Shared Function ExportValue(ByVal sXMLFeld As String, ByRef o As Object) As String
        ' Called outside the Try, so a Nothing value throws to the caller; in GetSaveXML that
        ' drops the whole entry.
        Dim val As String = o.ToString()
        Try
            ' The text passes through ParseAttributeValue before being wrapped in an element named
            ' after sXMLFeld; any exception there gives an empty string, so that field is simply
            ' left out of the entry.
            Return String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(val))
        Catch ex As Exception
        End Try
        Return ""
    End Function

    Public Sub New()
        m_anzInteressent = 0
        ' Loading in the constructor means every new instance starts with the file's current list,
        ' or an empty one when the file is missing.
        LoadDatabase()
    End Sub

    ''' <summary>
    ''' Replaced on each GetTable call; earlier returned DataSets are not updated.
    ''' </summary>
    Private dataSet As DataSet

    ''' <summary>
    ''' Builds a one-table DataSet for listing prospects by reading the file directly, so entries
    ''' added with bSave False or edited without saving do not show up until SaveDatabase has run.
    ''' </summary>
    Public Function GetTable() As DataSet

        Dim ParentTable As DataTable
        ParentTable = New DataTable("ParentTable")

        ' Createstructure of dataset
        Dim column As DataColumn
        Dim row As DataRow
        ' Every column is read-only, not unique and not auto-incrementing; only Geburtsdatum is
        ' typed as DateTime, all others are strings.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "ID"
        column.AutoIncrement = False
        column.Caption = "ID"
        column.ReadOnly = True
        column.Unique = False
        ParentTable.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Name"
        column.AutoIncrement = False
        column.Caption = "Name/Firma"
        column.ReadOnly = True
        column.Unique = False
        ParentTable.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Vorname"
        column.AutoIncrement = False
        column.Caption = "Vorname/Firma"
        column.ReadOnly = True
        column.Unique = False
        ParentTable.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Anschrift"
        column.AutoIncrement = False
        column.Caption = "Anschrift"
        column.ReadOnly = True
        column.Unique = False
        ParentTable.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "StrasseNr"
        column.AutoIncrement = False
        column.Caption = "StrasseNr"
        column.ReadOnly = True
        column.Unique = False
        ParentTable.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PLZ"
        column.AutoIncrement = False
        column.Caption = "PLZ"
        column.ReadOnly = True
        column.Unique = False
        ParentTable.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Ort"
        column.AutoIncrement = False
        column.Caption = "Ort"
        column.ReadOnly = True
        column.Unique = False
        ParentTable.Columns.Add(column)

        ' Geburtsdatum merken, für bürgerliche Anrede des Namens
        column = New DataColumn()
        ' The birth date text from the file is converted to DateTime when assigned to the row;
        ' company rows leave this column empty.
        column.DataType = System.Type.GetType("System.DateTime")
        column.ColumnName = "Geburtsdatum"
        column.AutoIncrement = False
        column.Caption = "Geburtsdatum"
        column.ReadOnly = True
        column.Unique = False
        ParentTable.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Telefon"
        column.AutoIncrement = False
        column.Caption = "Telefon"
        column.ReadOnly = True
        column.Unique = False
        ParentTable.Columns.Add(column)

        ' Anrede für Dokumente merken
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Anrede"
        column.AutoIncrement = False
        column.Caption = "Anrede"
        column.ReadOnly = True
        column.Unique = False
        ParentTable.Columns.Add(column)

        dataSet = New DataSet()
        dataSet.Tables.Add(ParentTable)

        ' Interessenten aus XML lesen
        Dim sFileName As String
        sFileName = ValidateFilename(String.Format("{0}{1}", "Interessentenverwaltung", ""), ".xml")
        Dim xmlDataDoc As XmlDocument
        xmlDataDoc = New XmlDocument()
        xmlDataDoc.XmlResolver = Nothing
        ' Without the file the table is returned with its columns but no rows.
        If My.Computer.FileSystem.FileExists(ValidPath(My.Settings.Verzeichnis_Interessenten) & sFileName) Then
            xmlDataDoc.Load(ValidPath(My.Settings.Verzeichnis_Interessenten) & sFileName)
            Dim nodeList As XmlElement
            nodeList = xmlDataDoc.SelectSingleNode("/RENTADOR/Interessenten")
            Dim elRoot As XmlElement
            For Each elRoot In nodeList.ChildNodes
                Try
                    ' A failure anywhere while filling a row skips that entry, and because the row
                    ' is added only at the end, no half-filled row reaches the table.
                    row = ParentTable.NewRow()
                    row("ID") = elRoot.SelectSingleNode("ID").InnerText
                    Select Case elRoot.SelectSingleNode("Anrede").InnerText
                        ' For both company Anrede values Firma1 goes into Name and Firma2 into
                        ' Vorname, so the Name column always shows the main name or company line.
                        Case "Firma", "ohne Anrede"
                            ' 08.01.2012  Fehlerkorrektur:  Spalten vertauscht  
                            row("Vorname") = elRoot.SelectSingleNode("Firma2").InnerText
                            row("Name") = elRoot.SelectSingleNode("Firma1").InnerText

                        Case Else
                            row("Vorname") = elRoot.SelectSingleNode("Vorname").InnerText
                            row("Name") = elRoot.SelectSingleNode("Name").InnerText
                            row("Geburtsdatum") = elRoot.SelectSingleNode("Geburtsdatum").InnerText
                    End Select
                    row("Anrede") = elRoot.SelectSingleNode("Anrede").InnerText
                    row("StrasseNr") = elRoot.SelectSingleNode("StrasseNr").InnerText
                    row("PLZ") = elRoot.SelectSingleNode("PLZ").InnerText
                    row("Ort") = elRoot.SelectSingleNode("Ort").InnerText

                    '05.02.2011
                    Dim sStrName As String = elRoot.SelectSingleNode("StrasseNr").InnerText
                    ' Anschrift joins street and place: StrasseNr "Hauptstr. 1", PLZ "53111" and
                    ' Ort "Bonn" give "Hauptstr. 1, 53111 Bonn"; with an empty street it is just
                    ' "53111 Bonn". sOrt always contains the separating space, so it is never the
                    ' empty string.
                    Dim sOrt As String = elRoot.SelectSingleNode("PLZ").InnerText & " " & elRoot.SelectSingleNode("Ort").InnerText
                    If sStrName <> "" And sOrt <> "" Then
                        sStrName = sStrName & ", " & sOrt
                    ElseIf sStrName = "" Then
                        sStrName = sOrt
                    End If
                    row("Anschrift") = sStrName

                    row("Telefon") = elRoot.SelectSingleNode("Telefon").InnerText
                    ' Rows are added in file order, so the table's order matches the order entries
                    ' were saved.
                    ParentTable.Rows.Add(row)

                Catch ex As Exception

                End Try
            Next
        End If

        Return dataSet
    End Function
#End Region


End Class

' Loads the mapping of BANR codes to tariff groups from an encrypted XML file into a two-column
' DataTable that GetTabele exposes. LoadTarifgruppe resolves the file path and then calls
' LoadTarifwerk. LoadTarifwerk rebuilds the table, decrypts the file into a string, parses it and
' adds one row per child of the root element. Any failure is shown in a message box. Because the
' table is replaced before parsing, it may then be empty or only partly filled.
Imports System.Xml

Public Class clsTarifgruppen

    Private dataSet As DataSet
    Private table As New DataTable("ParentTable")

    ReadOnly Property GetTabele As DataTable
        Get
            Return table
        End Get
    End Property
    Property TarifgruppenDatei As String = "Tarifgruppen.xml"

    ''' <summary>
    ''' Builds a new table with its columns each time it runs, so a second call on one instance
    ''' reloads the groups.
    ''' </summary>
    Private Sub LoadTarifwerk()

        Dim column As DataColumn
        Dim row As DataRow
        Dim docS As XmlDocument
        Dim rootElement As XmlElement
        Dim itemElement As XmlElement

        table = New DataTable("ParentTable")

        'Create table
        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "BANR"
        column.AutoIncrement = False
        column.Caption = "BANR"
        column.ReadOnly = True
        column.Unique = False

        'Add table
        table.Columns.Add(column)
        ' Making BANR the primary key makes it unique. A second element with the same BANR makes
        ' Rows.Add throw, and the load stops there.
        table.PrimaryKey = New DataColumn() {column}

        'Create table
        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Tarifgruppe"
        column.AutoIncrement = False
        column.Caption = "Tarifgruppe"
        column.ReadOnly = True
        column.Unique = False

        'Add table
        table.Columns.Add(column)

        dataSet = New DataSet
        dataSet.Tables.Add(table)

        ' Lese die XML ein
        docS = New XmlDocument
        ' Stops the parser from fetching external resources that the XML refers to.
        docS.XmlResolver = Nothing
        docS.LoadXml(mdlCryptFiles.GetEncryptedString(TarifgruppenDatei))
        rootElement = docS.DocumentElement.ChildNodes(0)

        ' Each child of the root is cast to XmlElement, so a non-element child such as a comment
        ' throws and ends the load.
        For Each itemElement In docS.DocumentElement.ChildNodes
            row = table.NewRow()
            ' GetAttribute returns an empty string for a missing attribute. Two elements without a
            ' BANR therefore collide on the key.
            row("BANR") = itemElement.GetAttribute("BANR")
            row("Tarifgruppe") = itemElement.GetAttribute("Tarifgruppe")
            table.Rows.Add(row)
        Next
    End Sub
    Public Sub LoadTarifgruppe()

        ' Overwrites any path set on TarifgruppenDatei on every call.
        TarifgruppenDatei = FullPathFileTarif("Tarifgruppen.xml")

        Try
            LoadTarifwerk()
        Catch ex As Exception
            RentadorMsgBox("Fehler beim Laden der Zonen:" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "")
        End Try

    End Sub

End Class

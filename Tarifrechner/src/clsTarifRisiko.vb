Imports System
Imports System.Xml

''' <summary>
''' Holds the decoded risk tariff as one in-memory table with string-typed columns, filled once by
''' LoadTarif; callers must parse factors, exponents and limits themselves.
''' </summary>
Public Class clsTarifRisiko

    'Das Dataset wird weiterhin für die Programmierung benötigt
    Private dataSet As DataSet
    ''' <summary>
    ''' Created once per instance and never cleared, so LoadTarif must run only once per instance; a
    ''' second run re-adds columns, throws, and ends in the error message.
    ''' </summary>
    Private table As New DataTable("ParentTable")

    ''' <summary>
    ''' Returns the live table itself, so changes made by callers are seen by every other user of
    ''' this instance.
    ''' </summary>
    Public ReadOnly Property GetTabele() As DataTable
        Get
            Return table
        End Get
    End Property

    Public Property TarifDatei As String

    Private Sub LoadTarifwerk()
        'Spalten aufbauen
        'Feld: PK
        Dim column As New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PK"
        column.AutoIncrement = False
        column.Caption = "PK"
        ' ReadOnly still allows the assignments on the detached row below; after Rows.Add the
        ' values can no longer be changed.
        column.ReadOnly = True
        column.Unique = True
        ' Spalte "PK" zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Spalte als PrimaryKey definieren
        table.PrimaryKey = New DataColumn() {column}

        'Feld: BANR
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "BANR"
        column.AutoIncrement = False
        column.Caption = "BANR"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte "BANR" zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: Faktor
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Faktor"
        column.AutoIncrement = False
        column.Caption = "Faktor"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte Faktor zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: Exponent
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Exponent"
        column.AutoIncrement = False
        column.Caption = "Exponent"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte Exponent zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: Untergrenze
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Untergrenze"
        column.AutoIncrement = False
        column.Caption = "Untergrenze"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte Untergrenze zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: Obergrenze
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Obergrenze"
        column.AutoIncrement = False
        column.Caption = "Obergrenze"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte Obergrenze zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: VKL
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "VKL"
        column.AutoIncrement = False
        column.Caption = "VKL"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte VKL zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: Zone1
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Zone1"
        column.AutoIncrement = False
        column.Caption = "Zone1"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte Zone1 zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: Zone2
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Zone2"
        column.AutoIncrement = False
        column.Caption = "Zone2"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte Zone2 zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: ZonenFaktor
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "ZonenFaktor"
        column.AutoIncrement = False
        column.Caption = "ZonenFaktor"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: BUFaktor
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "BUFaktor"
        column.AutoIncrement = False
        column.Caption = "BUFaktor"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte zur Tabelle hinzufügen
        table.Columns.Add(column)

        ' Dataset aufbauen und Tabelle hinzufügen
        dataSet = New DataSet
        ' A DataTable can belong to only one DataSet, so this works only on the first load.
        dataSet.Tables.Add(table)

        ' XML laden
        Dim xmlDoc = New XmlDocument
        ' With no resolver, external DTDs and entities are not fetched while parsing.
        xmlDoc.XmlResolver = Nothing
        ' The returned text is parsed as XML content, not as a file path.
        xmlDoc.LoadXml(GetEncryptedString(TarifDatei))

        Dim currWertNode As XmlElement = xmlDoc.DocumentElement.ChildNodes(0)
        Dim tmpDataRow As DataRow
        ' Every child of the root must be an element; a comment or processing instruction fails
        ' the cast to XmlElement and stops the load. A missing attribute is stored as an empty
        ' string, not as DBNull.
        For Each currWertNode In xmlDoc.DocumentElement.ChildNodes
            ' Neue Zeile anlegen
            tmpDataRow = table.NewRow()

            ' Jede Spalte bearbeiten
            ' Spalte: pk
            tmpDataRow("PK") = currWertNode.GetAttribute("BANR") & currWertNode.GetAttribute("Zone1")

            ' Spalte: BANR
            tmpDataRow("BANR") = currWertNode.GetAttribute("BANR")

            ' Spalte: Faktor
            tmpDataRow("Faktor") = currWertNode.GetAttribute("Faktor")

            ' Spalte: Exponent
            tmpDataRow("Exponent") = currWertNode.GetAttribute("Exponent")

            ' Spalte: Untergrenze
            tmpDataRow("Untergrenze") = currWertNode.GetAttribute("Untergrenze")

            ' Spalte: Obergrenze
            tmpDataRow("Obergrenze") = currWertNode.GetAttribute("Obergrenze")

            ' Spalte: VKL
            tmpDataRow("VKL") = currWertNode.GetAttribute("VKL")

            ' Spalte: Zone1
            tmpDataRow("Zone1") = currWertNode.GetAttribute("Zone1")

            ' Spalte: Zone2
            tmpDataRow("Zone2") = currWertNode.GetAttribute("Zone2")

            ' Spalte: ZonenFaktor
            tmpDataRow("ZonenFaktor") = currWertNode.GetAttribute("ZonenFaktor")

            ' Spalte: BUFaktor
            tmpDataRow("BUFaktor") = currWertNode.GetAttribute("BUFaktor")

            ' Zeile der Tabelle hinzufügen
            table.Rows.Add(tmpDataRow)
        Next
    End Sub

    Public Sub LoadTarif()
        ' Nothing also equals "" here, so an unset file name skips loading silently and the table
        ' keeps no columns.
        If TarifDatei = "" Then
            Exit Sub
        End If

        Try
            LoadTarifwerk()
        Catch ex As Exception
            ' Rows added before the failure stay in the table, so after an error the table can be
            ' partly filled.
            RentadorMsgBox("Fehler beim Laden der Risiko-Tarifdaten:" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "")
        End Try

    End Sub

End Class
''' <summary>
''' Holds the postal-code zone ranges as strings. It has no primary key, so duplicate or overlapping
''' ranges are kept as given.
''' </summary>
Public Class clsZonen

    'Das Dataset wird weiterhin für die Programmierung benötigt
    Private dataSet As DataSet
    ''' <summary>
    ''' Like the tariff table, it is filled only once per instance; a second load throws and shows
    ''' the error.
    ''' </summary>
    Private table As New DataTable("ParentTable")

    Public ReadOnly Property GetTabele() As DataTable
        Get
            Return table
        End Get
    End Property

    Public Property ZonenDatei As String

    Private Sub LoadTarifwerk()
        'Spalten aufbauen
        'Feld: von
        Dim column As New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "von"
        column.AutoIncrement = False
        column.Caption = "von"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: bis
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "bis"
        column.AutoIncrement = False
        column.Caption = "bis"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte zur Tabelle hinzufügen
        table.Columns.Add(column)

        'Feld: Zone
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Zone"
        column.AutoIncrement = False
        column.Caption = "Zone"
        column.ReadOnly = True
        column.Unique = False
        ' Spalte zur Tabelle hinzufügen
        table.Columns.Add(column)

        ' Dataset aufbauen und Tabelle hinzufügen
        dataSet = New DataSet
        dataSet.Tables.Add(table)

        ' XML laden
        Dim xmlDoc = New XmlDocument
        xmlDoc.XmlResolver = Nothing
        xmlDoc.LoadXml(GetEncryptedString(ZonenDatei))

        Dim currWertNode As XmlElement = xmlDoc.DocumentElement.ChildNodes(0)
        Dim tmpDataRow As DataRow
        ' Every child of the root must be an element; missing von, bis or Zone attributes become
        ' empty strings.
        For Each currWertNode In xmlDoc.DocumentElement.ChildNodes
            ' Neue Zeile anlegen
            tmpDataRow = table.NewRow()

            ' Jede Spalte bearbeiten
            ' Spalte: von
            tmpDataRow("von") = currWertNode.GetAttribute("von")

            ' Spalte: bis
            tmpDataRow("bis") = currWertNode.GetAttribute("bis")

            ' Spalte: Zone
            tmpDataRow("Zone") = currWertNode.GetAttribute("Zone")

            ' Zeile der Tabelle hinzufügen
            table.Rows.Add(tmpDataRow)
        Next
    End Sub

    Public Sub LoadZonen()
        ' An unset or empty file name leaves the table without columns and shows no message.
        If ZonenDatei = "" Then
            Exit Sub
        End If

        Try
            LoadTarifwerk()
        Catch ex As Exception
            RentadorMsgBox("Fehler beim Laden der Zonen:" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "")
        End Try

    End Sub

End Class

' Builds an in-memory table of liability risk types, with six string columns, from an XML document
' and exposes it for display and filtering. The constructor creates the table and then fills it,
' so the table is complete once construction returns. Rows come only from root child elements
' whose Hauptwagnis attribute is "X". Entries whose gid attribute is "X" are admitted only when
' ApplicationLevel is 1. A row is added only when its Name differs from the last row added.
' ResetFilter clears any RowFilter that callers have put on the table's default view.
Imports System.Xml

Public Class clsHaftBetriebsarten
    Private dataSet As DataSet
    Private table As DataTable

    Public ReadOnly Property GetTabele() As DataTable
        Get
            Return table
        End Get
    End Property

    Public Sub ResetFilter()
        ' An empty RowFilter makes the default view show every row again, undoing filtering done
        ' elsewhere on the shared table.
        table.DefaultView.RowFilter = ""
    End Sub

    Private Sub LoadBetriebsartenHaft()
        Dim sWagnis As String
        ' Define columns 
        Dim column As New DataColumn()
        ' Columns are read-only, and ADO.NET enforces that only once a row belongs to the table.
        ' The loop below therefore sets every value on the detached row before calling Rows.Add.
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Wagnis"
        column.AutoIncrement = False
        column.Caption = "Wagnis"
        column.ReadOnly = True
        column.Unique = False
        table.Columns.Add(column)


        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Nummer"
        column.AutoIncrement = False
        column.Caption = "Nummer"
        column.ReadOnly = True
        column.Unique = False
        table.Columns.Add(column)


        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Abschnitt"
        column.AutoIncrement = False
        column.Caption = "Abschnitt"
        column.ReadOnly = True
        column.Unique = False
        table.Columns.Add(column)


        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Ziffer"
        column.AutoIncrement = False
        column.Caption = "Ziffer"
        column.ReadOnly = True
        column.Unique = False
        table.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Tarif"
        column.AutoIncrement = False
        column.Caption = "Tarif"
        column.ReadOnly = True
        column.Unique = False
        table.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Staffel"
        column.AutoIncrement = False
        column.Caption = "Staffel"
        column.ReadOnly = True
        column.Unique = False
        table.Columns.Add(column)


        ' Create a new DataSet object.
        dataSet = New DataSet
        ' Add the table to the it's Tables collection.
        dataSet.Tables.Add(table)

        Dim newRow As DataRow
        Dim oXmlDoc As New XmlDocument
        Dim oXMLNode1st As XmlElement
        Dim oXMLNode As XmlElement
        ' The XML text is whatever GetEncryptedString returns for FileHaftTarif(). LoadXml throws
        ' on text that is not well-formed XML, and that exception leaves the constructor.
        oXmlDoc.LoadXml(GetEncryptedString(FileHaftTarif()))
        oXMLNode1st = oXmlDoc.DocumentElement.ChildNodes.Item(0)

        '<Datensatz Name="Assekuranzmakler-Haftpflichtversicherung" WNR="666" Tarif="ARU" Ziffer="01.1S"/>
        For Each oXMLNode In oXmlDoc.DocumentElement.ChildNodes
            If oXMLNode.GetAttribute("Hauptwagnis") = "X" And (oXMLNode.GetAttribute("gid") <> "X" Or ApplicationLevel = 1) Then
                ' sWagnis changes only when a row is added, so only consecutive duplicates of
                ' accepted nodes collapse. For accepted names A, A, B, A the table gets A, B, A.
                If sWagnis <> oXMLNode.GetAttribute("Name") Then
                    newRow = table.NewRow()
                    newRow("Wagnis") = oXMLNode.GetAttribute("Name")
                    newRow("Nummer") = oXMLNode.GetAttribute("WNR")
                    newRow("Abschnitt") = oXMLNode.GetAttribute("Tarif")
                    newRow("Ziffer") = oXMLNode.GetAttribute("Ziffer")
                    newRow("Tarif") = oXMLNode.GetAttribute("Tarifbezeichnung")
                    newRow("Staffel") = oXMLNode.GetAttribute("Staffel")
                    table.Rows.Add(newRow)
                    sWagnis = oXMLNode.GetAttribute("Name")
                End If
            End If
        Next
    End Sub
    Public Sub New()
        ' Create a new Datatable.
        table = New DataTable("ParentTable")
        ' The table must exist before loading, because LoadBetriebsartenHaft adds its columns and
        ' rows to this field.
        LoadBetriebsartenHaft()
    End Sub

End Class

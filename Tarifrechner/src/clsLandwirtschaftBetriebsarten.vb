' Builds a three-column string table of agricultural business types from the XML returned by
' GetEncryptedString(FileLandwirtschaftTarif()) and exposes it for display and filtering. Every
' root child element yields a row unless its Betriebsart attribute equals the previous element's,
' so runs of equal values collapse into one row. The source attribute Betriebsart fills the column
' of the same name, while Navigator and RKZ are copied unchanged. The constructor creates the
' table first, then loads it.
Imports System.Xml

Public Class clsLandwirtschaftBetriebsarten
    Private dataSet As DataSet
    Private table As DataTable

    Public ReadOnly Property GetTabele() As DataTable
        Get
            Return table
        End Get
    End Property

    Public Sub ResetFilter()
        table.DefaultView.RowFilter = ""
    End Sub

    Private Sub LoadBetriebsartenInhalt()
        Dim sWagnis As String
        ' Define columns 
        Dim column As New DataColumn
        ' Read-only columns still accept values on a row that has not yet been added, which is why
        ' the loop fills each row before Rows.Add.
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Betriebsart"
        column.AutoIncrement = False
        column.Caption = "Betriebsart"
        column.ReadOnly = True
        column.Unique = False
        table.Columns.Add(column)
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Navigator"
        column.AutoIncrement = False
        column.Caption = "Navigator"
        column.ReadOnly = True
        column.Unique = False
        table.Columns.Add(column)
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "RKZ"
        column.AutoIncrement = False
        column.Caption = "RKZ"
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
        ' LoadXml throws if the returned string is not well-formed XML, so construction fails
        ' rather than yielding a partial table.
        oXmlDoc.LoadXml(GetEncryptedString(FileLandwirtschaftTarif()))
        oXMLNode1st = oXmlDoc.DocumentElement.ChildNodes.Item(0)

        ' Each root child is cast to XmlElement, so any non-element child there ends loading with
        ' an invalid cast. The duplicate check keys on Betriebsart, not Name: values X, X, Y
        ' produce two rows.
        For Each oXMLNode In oXmlDoc.DocumentElement.ChildNodes
            If sWagnis <> oXMLNode.GetAttribute("Betriebsart") Then
                newRow = table.NewRow()
                newRow("Betriebsart") = oXMLNode.GetAttribute("Betriebsart")
                newRow("Navigator") = oXMLNode.GetAttribute("Navigator")
                newRow("RKZ") = oXMLNode.GetAttribute("RKZ")
                table.Rows.Add(newRow)
                sWagnis = oXMLNode.GetAttribute("Betriebsart")
            End If
        Next
    End Sub
    Public Sub New()
        ' Create a new Datatable.
        table = New DataTable("ParentTable")
        ' The table field must be set before loading, because the load adds columns and rows to
        ' it.
        LoadBetriebsartenInhalt()
    End Sub

End Class

Imports System.Xml

''' <summary>
''' Builds a read-only table of the accident business types (occupations) from
''' "Unfall Betriebsarten.xml" (FileUnfallBetriebsarten): Typ tells Betrieb, Verein and Sportverein
''' apart; businesses carry a hazard group (Gefahrengruppe A/B), sports clubs a risk class.
''' </summary>
Public Class clsUnfallBetriebsarten
    Private dataSet As DataSet
    Private table As New DataTable("ParentTable")

    Public ReadOnly Property GetTabele() As DataTable
        Get
            Return table
        End Get
    End Property

    Public Sub ResetFilter()
        table.DefaultView.RowFilter = ""
    End Sub

    Private Sub LoadBetriebsartenUnfall()
        Dim column As DataColumn
        Dim sWagnis As String = ""
        Dim newRow As DataRow
        Dim oXmlDoc As New XmlDocument
        Dim oXMLNode As XmlElement

        For Each sSpalte As String In New String() {"Betriebsart", "BANR", "Typ", "Gefahrengruppe", "Risikoklasse"}
            column = New DataColumn(sSpalte, System.Type.GetType("System.String"))
            column.Caption = sSpalte
            column.ReadOnly = True
            table.Columns.Add(column)
        Next

        dataSet = New DataSet
        dataSet.Tables.Add(table)

        oXmlDoc.XmlResolver = Nothing
        oXmlDoc.LoadXml(GetEncryptedString(FileUnfallBetriebsarten()))

        For Each oXMLNode In oXmlDoc.DocumentElement.ChildNodes
            ' Adjacent entries with the same Name collapse into the first.
            If sWagnis <> oXMLNode.GetAttribute("Name") Then
                newRow = table.NewRow()
                newRow("Betriebsart") = oXMLNode.GetAttribute("Name")
                newRow("BANR") = oXMLNode.GetAttribute("BANR")
                newRow("Typ") = oXMLNode.GetAttribute("Typ")
                newRow("Gefahrengruppe") = oXMLNode.GetAttribute("Gefahrengruppe")
                newRow("Risikoklasse") = oXMLNode.GetAttribute("Risikoklasse")
                table.Rows.Add(newRow)
                sWagnis = oXMLNode.GetAttribute("Name")
            End If
        Next
    End Sub

    Public Sub New()
        Try
            LoadBetriebsartenUnfall()
        Catch ex As Exception
            RentadorMsgBox("Fehler beim Laden der Unfall-Betriebsarten:" & ControlChars.CrLf & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub

End Class

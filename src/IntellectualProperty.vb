' Collects intellectual-property entries from every table in the range between the start bookmark
' and the optional end bookmark. In each table, a row is read when its first cell is not empty.
' Rows run from the second row up to the one before the last. Each entry's number is its position
' in the table plus a fixed stride of tableMaxRowCount for every earlier table, so numbering
' continues across tables.
Imports Microsoft.Office.Interop.Word

Public Class IntellectualProperty
    Public Property No As Integer
    Public Property IpName As String
    Public Property IpType As String
    Public Property Country As String
    Public Property Warrant As String
    Public Property WarrantDate As String
    Public Property CertificateNumber As String
    Public Property Obligee As String
    Public Property Inventor As String

    ''' <summary>
    ''' This is the numbering stride per table, whatever the table's real size. Example: row 3 of
    ''' the second table (count = 1) gets 3 - 2 + 1 + 1 * 11 = 13.
    ''' </summary>
    Dim tableMaxRowCount As Integer = 11 '每个表格最大的行数
    Dim tableRowStart As Integer = 2 '每行起始的位置

    Public Function GetBeanByWord(ByVal bookMarkStart As String, Optional bookMarkEnd As String = Nothing) As List(Of IntellectualProperty)
        Dim IntellectualPropertyList As New List(Of IntellectualProperty)
        Dim tables As Tables = (New BookMarksRange(bookMarkStart, bookMarkEnd)).Tables()
        Dim count As Integer = 0
		For Each table As Table In tables

			' Starting at tableRowStart skips row 1. Ending at Rows.Count - 1 means the final row
			' of each table is not read.
			For row = tableRowStart To table.Rows.Count - 1
				Dim item As IntellectualProperty = New IntellectualProperty()

				' An empty first cell skips the row without shifting later numbers, which are tied
				' to row position. Example: if row 2 is empty, row 3 still gets No 2.
				If Not IsEmpty(filterWordTableText(table.Cell(row, 1).Range.Text)) Then
					Dim number As Integer = row - tableRowStart + 1 + count * tableMaxRowCount
					item.No = number
					' Column 4 is not read into any field.
					item.IpType = filterWordTableText(table.Cell(row, 2).Range.Text)
					item.IpName = filterWordTableText(table.Cell(row, 3).Range.Text)
					item.Country = filterWordTableText(table.Cell(row, 5).Range.Text)
					item.Warrant = filterWordTableText(table.Cell(row, 6).Range.Text)
					item.WarrantDate = filterWordTableText(table.Cell(row, 7).Range.Text)
					item.CertificateNumber = filterWordTableText(table.Cell(row, 8).Range.Text)
					item.Obligee = filterWordTableText(table.Cell(row, 9).Range.Text)
					item.Inventor = filterWordTableText(table.Cell(row, 10).Range.Text)
					IntellectualPropertyList.Add(item)
				End If
			Next

			' This counts tables, not entries, so a table with no kept rows still advances
			' numbering by 11.
			count = count + 1
		Next

		Return IntellectualPropertyList
	End Function
End Class

' Reads the paper and monograph list table at the "主要论文专著目录" bookmark into MajorPaperMonograph
' items. Rows are taken from the second row to the one before the last, and a row is kept only
' when its second cell has text. Unlike the intellectual-property reader, the item number comes
' from the table's first cell rather than being computed.
Imports Microsoft.Office.Interop.Word

Public Class MajorPaperMonograph
    Public Property No As Integer
    Public Property Info As String
    Public Property ImpactFactor As String
    Public Property PageNumber As String
    Public Property SCITimeCited As String
    Public Property TimeCitedTotal As String
    Public Property IsCompleteInDomestic As String

    Dim tableRowStart As Integer = 2

    Public Function GetBeanByWord() As List(Of MajorPaperMonograph)
        Dim MajorPaperMonographs As List(Of MajorPaperMonograph) = New List(Of MajorPaperMonograph)()
        Dim table As Table = (New BookMarksRange("主要论文专著目录", Nothing)).Table()

		For row = tableRowStart To table.Rows.Count - 1

			' The second cell, the entry text, decides whether a row is kept. The first cell is
			' not checked.
			If Not IsEmpty(filterWordTableText(table.Cell(row, 2).Range.Text)) Then
				Dim item As MajorPaperMonograph = New MajorPaperMonograph()
				' CInt throws InvalidCastException when the first cell's filtered text is not
				' numeric, for example when it is empty on a row that has text in cell 2.
				item.No = CInt(filterWordTableText(table.Cell(row, 1).Range.Text))
				item.Info = filterWordTableText(table.Cell(row, 2).Range.Text)
				item.ImpactFactor = filterWordTableText(table.Cell(row, 3).Range.Text)
				item.PageNumber = filterWordTableText(table.Cell(row, 4).Range.Text)
				' Column 5 is not read. Cell 6 fills IsCompleteInDomestic, and cells 7 and 8 fill
				' the two citation counts.
				item.IsCompleteInDomestic = filterWordTableText(table.Cell(row, 6).Range.Text)
				item.SCITimeCited = filterWordTableText(table.Cell(row, 7).Range.Text)
				item.TimeCitedTotal = filterWordTableText(table.Cell(row, 8).Range.Text)
				MajorPaperMonographs.Add(item)
			End If
		Next

		Return MajorPaperMonographs
	End Function
End Class

' Holds one representative paper or monograph entry and has two readers for two layouts of the
' Word table, each found through its own bookmark. GetBeanByWord starts at row 3, reads to the
' last row and maps columns 1 to 8 and 10, leaving the correspondence and internal author empty.
' GetBeanByWord2 starts at row 2, stops before the last row and maps columns 1 to 10 and 12, which
' include both author fields. Both skip rows whose second cell is blank after filtering, and both
' return new objects.
Imports Microsoft.Office.Interop

Public Class TypicalPaperMonograph

    Public Property No As Integer

    Public Property Info As String

    Public Property ImpactFactor As String

    Public Property PageNumber As String

    Public Property PublishedDate As String

    Public Property CorrespondenceAuthor As String

    Public Property FirstAuthor As String

    Public Property InternalAuthor As String

    Public Property SCITimeCited As String

    Public Property TimeCitedTotal As String

    Public Property IsCompleteInDomestic As String

    Private tableMaxRowCount As Integer = 5
    Private tableRowStart As Integer = 3

    Public Function GetBeanByWord() As List(Of TypicalPaperMonograph)
        '代表性论文方式1  
        Dim beanList As New List(Of TypicalPaperMonograph)
        Dim table As Word.Table = New BookMarksRange("代表性论文、专著", Nothing).Table()

        ' Rows 1 and 2 are treated as headers. Column 9 is not read, so IsCompleteInDomestic comes
        ' from column 10.
        For i As Integer = tableRowStart To table.Rows.Count

            If Not IsEmpty(filterWordTableText(table.Cell(i, 2).Range.Text)) Then
                Dim bean As TypicalPaperMonograph = New TypicalPaperMonograph
                bean.No = filterWordTableText(table.Cell(i, 1).Range.Text)
                bean.Info = filterWordTableText(table.Cell(i, 2).Range.Text)
                bean.ImpactFactor = filterWordTableText(table.Cell(i, 3).Range.Text)
                bean.PageNumber = filterWordTableText(table.Cell(i, 4).Range.Text)
                bean.PublishedDate = filterWordTableText(table.Cell(i, 5).Range.Text)
                bean.FirstAuthor = filterWordTableText(table.Cell(i, 6).Range.Text)
                bean.SCITimeCited = filterWordTableText(table.Cell(i, 7).Range.Text)
                bean.TimeCitedTotal = filterWordTableText(table.Cell(i, 8).Range.Text)
                bean.IsCompleteInDomestic = filterWordTableText(table.Cell(i, 10).Range.Text)

                beanList.Add(bean)
            End If

        Next

        Return beanList
    End Function

    Public Function GetBeanByWord2() As List(Of TypicalPaperMonograph)
        '代表性论文方式2 
        Dim beanList As New List(Of TypicalPaperMonograph)
        Dim table As Word.Table = New BookMarksRange("代表性论文专著目录", Nothing).Table()

        ' Row 1 is the header, and the last row falls outside the loop. In this layout two extra
        ' author columns move SCI citations and total citations to columns 9 and 10, and the
        ' domestic flag to 12.
        For i As Integer = 2 To table.Rows.Count - 1

            If Not IsEmpty(filterWordTableText(table.Cell(i, 2).Range.Text)) Then
                Dim bean As TypicalPaperMonograph = New TypicalPaperMonograph
                bean.No = filterWordTableText(table.Cell(i, 1).Range.Text)
                bean.Info = filterWordTableText(table.Cell(i, 2).Range.Text)
                bean.ImpactFactor = filterWordTableText(table.Cell(i, 3).Range.Text)
                bean.PageNumber = filterWordTableText(table.Cell(i, 4).Range.Text)
                bean.PublishedDate = filterWordTableText(table.Cell(i, 5).Range.Text)
                bean.CorrespondenceAuthor = filterWordTableText(table.Cell(i, 6).Range.Text)
                bean.FirstAuthor = filterWordTableText(table.Cell(i, 7).Range.Text)
                bean.InternalAuthor = filterWordTableText(table.Cell(i, 8).Range.Text)
                bean.SCITimeCited = filterWordTableText(table.Cell(i, 9).Range.Text)
                bean.TimeCitedTotal = filterWordTableText(table.Cell(i, 10).Range.Text)
                bean.IsCompleteInDomestic = filterWordTableText(table.Cell(i, 12).Range.Text)

                beanList.Add(bean)
            End If

        Next

        Return beanList
    End Function
End Class

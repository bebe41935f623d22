' Holds one row of a citing-paper table and reads all such rows from a Word table found through a
' bookmark. GetBeanByWord walks the table from tableRowStart to the last row. That start is 3
' unless the second constructor sets it. Rows whose second cell is blank after filterWordTableText
' are skipped, and columns 1 to 5 of every other row go into a new object.
Imports Microsoft.Office.Interop

Public Class TypicalPMQuoted

    Public Property No As Integer

    Public Property QuotedInfo As String

    Public Property QuotedNo As String

    Public Property Info As String

    Public Property ImpactFactor As String

    Public Property PublishedDate As String

    Private tableRowStart As Integer = 3

    Public Sub New()
    End Sub

    Public Sub New(refTableRowStart As Integer)
        tableRowStart = refTableRowStart
    End Sub


    Public Function GetBeanByWord(ByVal bookMarkStart As String) As List(Of TypicalPMQuoted)
        '他引论文检索方式1
        '他引论文2
        Dim beanList As New List(Of TypicalPMQuoted)
        ' The returned list holds new objects, and the instance this is called on only supplies
        ' the start row.
        Dim table As Word.Table = New BookMarksRange(bookMarkStart, Nothing).Table()

        For i As Integer = tableRowStart To table.Rows.Count

            If Not IsEmpty(filterWordTableText(table.Cell(i, 2).Range.Text)) Then
                Dim bean As TypicalPMQuoted = New TypicalPMQuoted
                bean.No = filterWordTableText(table.Cell(i, 1).Range.Text)
                bean.QuotedInfo = filterWordTableText(table.Cell(i, 2).Range.Text)

                bean.Info = filterWordTableText(table.Cell(i, 3).Range.Text)
                bean.ImpactFactor = filterWordTableText(table.Cell(i, 4).Range.Text)
                bean.PublishedDate = filterWordTableText(table.Cell(i, 5).Range.Text)

                beanList.Add(bean)
            End If

        Next

        Return beanList
    End Function

End Class

' Holds one award row and reads every table in a bookmarked range, numbering the rows across
' tables. GetBeanByWord skips the first and last row of each table and any row whose first cell is
' blank. It sets No from the row's position, not from any cell.
Imports Microsoft.Office.Interop

Public Class WinAward

    Private Const tableMaxRowCount As Integer = 13
    Private Const tableRowStart As Integer = 2

    Public Property No As Integer

    Public Property WinningName As String

    Public Property AwardTime As String

    Public Property AwardName As String

    Public Property RewardLevel As String

    Public Property AwardDepartment As String


    Public Function GetBeanByWord(ByVal bookMarkStart As String, Optional ByVal bookMarkEnd As String = Nothing) As List(Of WinAward)

        Dim beanList As New List(Of WinAward)
        Dim tables As Word.Tables = New BookMarksRange(bookMarkStart, bookMarkEnd).Tables()

        Dim tableIndex As Integer = 0

        For Each table As Word.Table In tables

            For i As Integer = 2 To table.Rows.Count - 1

                Dim bean As New WinAward
                If Not UtilsModule.IsEmpty(filterWordTableText(table.Cell(i, 1).Range.Text)) Then

                    ' The numbering takes each table to hold tableMaxRowCount (13) rows. Row 2 of
                    ' the second table (tableIndex 1) gets 2 - 2 + 1 + 13 = 14, and a skipped
                    ' blank row leaves a gap in the numbers.
                    Dim realNo As Integer = i - 2 + 1 + tableIndex * tableMaxRowCount
                    bean.No = realNo
                    bean.WinningName = filterWordTableText(table.Cell(i, 1).Range.Text)
                    bean.AwardTime = filterWordTableText(table.Cell(i, 2).Range.Text)
                    bean.AwardName = filterWordTableText(table.Cell(i, 3).Range.Text)
                    bean.RewardLevel = filterWordTableText(table.Cell(i, 4).Range.Text)
                    bean.AwardDepartment = filterWordTableText(table.Cell(i, 5).Range.Text)
                    beanList.Add(bean)
                End If

            Next

            tableIndex = tableIndex + 1
        Next

        Return beanList

    End Function
End Class

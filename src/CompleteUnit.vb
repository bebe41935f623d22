Imports Word = Microsoft.Office.Interop.Word
''' <summary>
''' Reads the unit form tables lying between two bookmarks into a list of flat string records, one
''' per table whose ranking cell is filled. It appends a required-field message to the caller's list
''' when no table is found. Cell positions are fixed per row, as in CompleteHuman.
''' </summary>
Public Class CompleteUnit
    Public Property Ranking As String
    Public Property Company As String
    Public Property CompanyAddress As String
    Public Property PostalAddress As String
    Public Property PostalCode As String
    Public Property Email As String
    Public Property Phone As String
    Public Property Contribute As String
    Public Property Facsimile As String
    Public Property CompanyNature As String
    Public Property LinkMan As String
    Public Property LinkPhone As String
    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String), ByVal bookMarkStart As String, ByVal bookMarkEnd As String) As List(Of CompleteUnit)
        Dim unitList As New List(Of CompleteUnit)
        Dim tables As Word.Tables = New BookMarksRange(bookMarkStart, bookMarkEnd).Tables()
        For Each bookTable As Word.Table In tables
            ' Here the ranking sits in row 2, cell 2, not in the first row, so a table with a
            ' blank cell there is skipped even if its other cells are filled.
            Dim rankingText As String = filterWordTableText(bookTable.Rows(2).Cells(2).Range.Text)
            If Not IsEmpty(rankingText) Then
                Dim [unit] = New CompleteUnit
                [unit].Ranking = rankingText
                [unit].Company = filterWordTableText(bookTable.Rows(1).Cells(2).Range.Text)
                [unit].CompanyAddress = filterWordTableText(bookTable.Rows(1).Cells(5).Range.Text)
                [unit].CompanyNature = filterWordTableText(bookTable.Rows(2).Cells(5).Range.Text)
                [unit].Facsimile = filterWordTableText(bookTable.Rows(2).Cells(7).Range.Text)
                [unit].LinkMan = filterWordTableText(bookTable.Rows(3).Cells(2).Range.Text)
                [unit].LinkPhone = filterWordTableText(bookTable.Rows(3).Cells(4).Range.Text)
                [unit].Phone = filterWordTableText(bookTable.Rows(3).Cells(6).Range.Text)
                [unit].PostalAddress = filterWordTableText(bookTable.Rows(4).Cells(2).Range.Text)
                [unit].PostalCode = filterWordTableText(bookTable.Rows(4).Cells(4).Range.Text)
                [unit].Email = filterWordTableText(bookTable.Rows(5).Cells(2).Range.Text)
                ' Row 6 is not read; each table needs at least 7 rows, or the Word call fails.
                [unit].Contribute = filterWordTableText(bookTable.Rows(7).Cells(1).Range.Text)

                unitList.Add([unit])
            End If
        Next
        ' An empty range and a range whose tables all have blank ranking cells both end here with
        ' the message.
        If unitList.Count = 0 Then
            checkInfoList.Add(bookMarkStart & " 必须填写")
        End If
        Return unitList
    End Function
End Class

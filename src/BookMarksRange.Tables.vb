Imports Microsoft.Office.Interop

Partial Public Class BookMarksRange

    ''' <summary>
    ''' The first table at or after the start bookmark, Nothing when there is none or the document
    ''' has no such bookmark.
    ''' </summary>
    Public Function Table() As Word.Table
        If Not g_doc.Bookmarks.Exists(bookMarkStart) Then
            Return Nothing
        End If
        Dim tables As Word.Tables = g_doc.Range(BookmarkStartPosition(bookMarkStart)).Tables
        If tables.Count = 0 Then
            Return Nothing
        End If
        Return tables(1)
    End Function

    ''' <summary>
    ''' The tables from the start bookmark up to the end bookmark (to the end of the document when
    ''' there is none), in document order and 1-based. It is read afresh on every call, so it
    ''' follows Delete and CopyAndPaste.
    ''' </summary>
    Public Function Tables() As Word.Tables
        Return g_doc.Range(BookmarkStartPosition(bookMarkStart), EndPosition()).Tables
    End Function

    ''' <summary>
    ''' Deletes the empty paragraphs from the start bookmark up to the end bookmark (to the start
    ''' of the next page when there is none), so that they do not push the copied page on.
    ''' </summary>
    Public Sub DelEmptyP()
        Dim stopPosition As Integer
        If bookMarkEnd Is Nothing Then
            app.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , bookMarkStart)
            Dim page As Integer = CInt(app.Selection.Information(Word.WdInformation.wdActiveEndPageNumber))
            stopPosition = app.Selection.GoTo(Word.WdGoToItem.wdGoToPage, Word.WdGoToDirection.wdGoToAbsolute, page + 1).Start
        Else
            stopPosition = EndPosition()
        End If
        Dim paragraphs As Word.Paragraphs = g_doc.Range(BookmarkStartPosition(bookMarkStart), stopPosition).Paragraphs
        For i As Integer = paragraphs.Count To 1 Step -1
            If filterWordTableText(paragraphs(i).Range.Text).Trim().Length = 0 Then
                paragraphs(i).Range.Delete()
            End If
        Next
    End Sub

    Private Function BookmarkStartPosition(name As String) As Integer
        Return g_doc.Bookmarks(name).Range.Start
    End Function

    Private Function EndPosition() As Integer
        If bookMarkEnd Is Nothing Then
            Return g_doc.Range().End
        End If
        Return BookmarkStartPosition(bookMarkEnd)
    End Function
End Class

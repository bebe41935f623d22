' Finds pages in the Word document through the Selection of the application that owns g_doc.
' Delete removes the whole pages lying strictly between the start and end bookmarks' pages.
' CopyAndPaste copies the page holding the start bookmark and pastes it repeatedly. Both methods
' move the user's selection, and g_doc must be set before an instance is created.
Imports Microsoft.Office.Interop

Partial Public Class BookMarksRange
    Dim bookMarkStart As String
    Dim bookMarkEnd As String
    Dim app As Word.Application
    Public Sub New(bookMarkStart As String, Optional bookMarkEnd As String = Nothing)
        Me.bookMarkStart = bookMarkStart
        Me.bookMarkEnd = bookMarkEnd
        Me.app = g_doc.Application
    End Sub

    '删除起始书签与结束书签之间多余的页
    Public Sub Delete()
        Dim col As Integer, col2 As Integer
        Dim row As Integer, row2 As Integer
        Dim range As Word.Range
        app.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , bookMarkStart)
        col = CInt(app.Selection.Information(Word.WdInformation.wdActiveEndPageNumber))      '获取起始书签所在页码
        app.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , bookMarkEnd)
        row = CInt(app.Selection.Information(Word.WdInformation.wdActiveEndPageNumber))   '获取结束书签所在页码
        '获得范围，并删除
        If row - col - 1 > 0 Then
            col2 = app.Selection.GoTo(Word.WdGoToItem.wdGoToPage, Word.WdGoToDirection.wdGoToAbsolute, col + 1).Start
            range = app.Selection.GoTo(Word.WdGoToItem.wdGoToPage, Word.WdGoToDirection.wdGoToAbsolute, row)
            row2 = range.Start
            app.ActiveDocument.Range(col2, row2).Delete()
        End If

    End Sub
    Public Sub CopyAndPaste(i As Integer)
        Call Copy()
        ' Each paste goes where Copy's last GoTo left the insertion point, the start of the page
        ' after the copied one.
        For j = 1 To i
            app.Selection.PasteAndFormat(Word.WdRecoveryType.wdFormatOriginalFormatting)
        Next
        Clipboard.Clear()
    End Sub
    Private Sub Copy()
        Dim col1 As Integer
        Dim row1 As Integer
        Dim row2 As Integer
        Dim range As Word.Range
        Dim range2 As Word.Range
        Me.DelEmptyP()
        '获取书签所在页码
        app.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , bookMarkStart)
        col1 = CInt(app.Selection.Information(Word.WdInformation.wdActiveEndPageNumber))
        '获得范围，并复制
        range = app.Selection.GoTo(Word.WdGoToItem.wdGoToPage, Word.WdGoToDirection.wdGoToAbsolute, col1)
        row1 = range.Start
        ' The range ends at the next page's start, so the copy holds the whole page, including its
        ' trailing break.
        range2 = app.Selection.GoTo(Word.WdGoToItem.wdGoToPage, Word.WdGoToDirection.wdGoToAbsolute, col1 + 1)
        row2 = range2.Start
        app.ActiveDocument.Range(row1, row2).Copy()

    End Sub

End Class

' Measures how many pages lie between two sections of the Word document held in g_doc. The
' constructor stores the two section numbers and takes the Word application from g_doc; diffPage
' then moves the selection to each section in turn, reads its page number and subtracts.
Imports Microsoft.Office.Interop
Imports Microsoft.Office
Imports System.Runtime.InteropServices.Marshal
Public Class PageCompute

    Private sectionStart As Integer
    Private sectionEnd As Integer

    Private app As Word.Application
    Public Sub New(ByVal sectionStart As Integer, ByVal sectionEnd As Integer)
        Me.sectionStart = sectionStart
        Me.sectionEnd = sectionEnd
        app = g_doc.Application
    End Sub

    ''' <summary>
    ''' The selection is moved and left at sectionEnd. Example: sectionStart on page 3 and
    ''' sectionEnd on page 7 gives 4; the result is negative if sectionEnd comes first.
    ''' </summary>
    Public Function diffPage() As Integer
        Dim end_page As Integer, start_page As Integer
        app.Selection.GoTo(Word.WdGoToItem.wdGoToSection, , , sectionStart)
        start_page = CInt(app.Selection.Information(Word.WdInformation.wdActiveEndPageNumber))

        app.Selection.GoTo(Word.WdGoToItem.wdGoToSection, , , sectionEnd)
        end_page = CInt(app.Selection.Information(Word.WdInformation.wdActiveEndPageNumber))
        Return end_page - start_page
    End Function
End Class

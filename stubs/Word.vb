' Stand-in for Microsoft Word (Microsoft.Office.Interop.Word): Word is the host program that loads
' the add-in and cannot run here. A document is a plain in-memory list of blocks (paragraphs,
' tables, page breaks, section breaks) that the add-in's own code reads and writes through Word's
' member names; Save and Open keep it in a plain text file (see DocumentFile.vb).
Imports System.Text
Imports Microsoft.Office.Core

Namespace Microsoft.Office.Interop.Word

    Public Enum WdGoToItem
        wdGoToBookmark = -1
        wdGoToSection = 0
        wdGoToPage = 1
    End Enum

    Public Enum WdGoToDirection
        wdGoToAbsolute = 1
    End Enum

    Public Enum WdInformation
        wdActiveEndPageNumber = 3
    End Enum

    Public Enum WdRecoveryType
        wdFormatOriginalFormatting = 16
    End Enum

    Public Enum WdProtectionType
        wdNoProtection = -1
        wdAllowOnlyRevisions = 0
        wdAllowOnlyComments = 1
        wdAllowOnlyFormFields = 2
        wdAllowOnlyReading = 3
    End Enum

    Public Enum WdSaveOptions
        wdDoNotSaveChanges = 0
        wdSaveChanges = -1
    End Enum

    ''' <summary>A piece of text; a run may carry a bookmark name.</summary>
    Friend Class TextRun
        Public Text As String
        Public Bookmark As String

        Public Sub New(text As String, Optional bookmark As String = Nothing)
            Me.Text = text
            Me.Bookmark = bookmark
        End Sub

        Public Function Clone(keepBookmark As Boolean) As TextRun
            Return New TextRun(Text, If(keepBookmark, Bookmark, Nothing))
        End Function
    End Class

    Friend Enum BlockKind
        Paragraph
        Table
        PageBreak
        SectionBreak
    End Enum

    ''' <summary>A paragraph (Runs), a table (Rows of cells, each cell a list of runs) or a break.</summary>
    Friend Class Block
        Public Kind As BlockKind
        Public Runs As New List(Of TextRun)
        Public Rows As New List(Of List(Of List(Of TextRun)))

        Public Sub New(kind As BlockKind)
            Me.Kind = kind
        End Sub

        Public Function Clone(keepBookmarks As Boolean) As Block
            Dim copy As New Block(Kind)
            copy.Runs = Runs.ConvertAll(Function(r) r.Clone(keepBookmarks))
            copy.Rows = Rows.ConvertAll(Function(row) row.ConvertAll(Function(cell) cell.ConvertAll(Function(r) r.Clone(keepBookmarks))))
            Return copy
        End Function

        Public ReadOnly Property IsBreak As Boolean
            Get
                Return Kind = BlockKind.PageBreak OrElse Kind = BlockKind.SectionBreak
            End Get
        End Property

        ''' <summary>The text as Word reads it: paragraph + CR, cell + CR BEL, row end CR BEL, break FF.</summary>
        Public Function Text() As String
            Select Case Kind
                Case BlockKind.Paragraph
                    Return RunsText(Runs) & vbCr
                Case BlockKind.Table
                    Dim sb As New StringBuilder()
                    For Each row In Rows
                        For Each cell In row
                            sb.Append(RunsText(cell)).Append(vbCr).Append(ChrW(7))
                        Next
                        sb.Append(vbCr).Append(ChrW(7))
                    Next
                    Return sb.ToString()
                Case Else
                    Return ChrW(12)
            End Select
        End Function

        Public Shared Function RunsText(runs As List(Of TextRun)) As String
            Dim sb As New StringBuilder()
            For Each r In runs
                sb.Append(r.Text)
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class Application
        Friend doc As Document
        Public ReadOnly Property Selection As Selection

        Friend Sub New(doc As Document)
            Me.doc = doc
            Selection = New Selection(doc)
        End Sub

        Public ReadOnly Property ActiveDocument As Document
            Get
                Return doc
            End Get
        End Property
    End Class

    Public Class Document
        ''' <summary>What Range.Copy put aside for Selection.PasteAndFormat (Word's clipboard).</summary>
        Friend Shared clipboard As New List(Of Block)

        Friend Blocks As New List(Of Block)
        Public ReadOnly Property Application As Application
        Public ReadOnly Property CommandBars As New CommandBars()
        Public ReadOnly Property Shapes As New Shapes()
        Public Property Path As String = ""
        Public Property Name As String = ""
        Public Property Saved As Boolean = True
        Public Property ProtectionType As WdProtectionType = WdProtectionType.wdNoProtection
        Friend ProtectionPassword As String = ""
        ''' <summary>False once Close has run (the stand-in's own record of it).</summary>
        Public Property IsOpen As Boolean = True

        Public Sub New()
            Application = New Application(Me)
        End Sub

        Public ReadOnly Property Bookmarks As Bookmarks
            Get
                Return New Bookmarks(Me)
            End Get
        End Property

        Public ReadOnly Property Sections As Sections
            Get
                Return New Sections(Me)
            End Get
        End Property

        Public Function Range(Optional Start As Integer = 0, Optional [End] As Integer = -1) As Range
            If [End] < 0 Then [End] = Content.Length
            Return New Range(Me, Start, [End])
        End Function

        ''' <summary>
        ''' NoReset is ignored. In Word, protecting for form fields without it resets the fields to
        ''' their default values.
        ''' </summary>
        Public Sub Protect(Type As WdProtectionType, Optional NoReset As Boolean = False, Optional Password As String = "")
            If ProtectionType <> WdProtectionType.wdNoProtection Then Throw New InvalidOperationException("The document is already protected.")
            ProtectionType = Type
            ProtectionPassword = If(Password, "")
        End Sub

        Public Sub Unprotect(Optional Password As String = "")
            If ProtectionType = WdProtectionType.wdNoProtection Then Throw New InvalidOperationException("The document is not protected.")
            If Not ProtectionPassword.Equals(If(Password, "")) Then Throw New UnauthorizedAccessException("The password is incorrect.")
            ProtectionType = WdProtectionType.wdNoProtection
            ProtectionPassword = ""
        End Sub

        Public Sub Save()
            DocumentFile.Write(Me, IO.Path.Combine(Path, Name))
            Saved = True
        End Sub

        ''' <summary>
        ''' When SaveChanges is left out, the document is not saved here, while Word asks the user
        ''' when a changed document is closed without it.
        ''' </summary>
        Public Sub Close(Optional SaveChanges As WdSaveOptions = WdSaveOptions.wdDoNotSaveChanges)
            If SaveChanges = WdSaveOptions.wdSaveChanges Then Save()
            ' The object stays usable after Close, and only IsOpen tells that it was closed. In
            ' Word, touching a closed document's object raises an error.
            IsOpen = False
        End Sub

        ''' <summary>The stand-in's way in: reads a document file written by Save.</summary>
        Public Shared Function Open(fileName As String) As Document
            Dim doc As Document = DocumentFile.Read(fileName)
            doc.Path = IO.Path.GetDirectoryName(IO.Path.GetFullPath(fileName))
            doc.Name = IO.Path.GetFileName(fileName)
            Return doc
        End Function

        ''' <summary>The whole text, positions as Range.Start counts them.</summary>
        Friend ReadOnly Property Content As String
            Get
                Dim sb As New StringBuilder()
                For Each b In Blocks
                    sb.Append(b.Text())
                Next
                Return sb.ToString()
            End Get
        End Property

        Friend Function BlockStart(index As Integer) As Integer
            Dim pos As Integer = 0
            For i = 0 To index - 1
                pos += Blocks(i).Text().Length
            Next
            Return pos
        End Function

        ''' <summary>Index of the first block that starts at or after pos (Blocks.Count at the end).</summary>
        Friend Function BlockAt(pos As Integer) As Integer
            Dim start As Integer = 0
            For i = 0 To Blocks.Count - 1
                If start >= pos Then Return i
                start += Blocks(i).Text().Length
            Next
            Return Blocks.Count
        End Function

        ''' <summary>Indexes of the blocks that start inside [start, end).</summary>
        Friend Function BlocksIn(start As Integer, [end] As Integer) As List(Of Integer)
            Dim result As New List(Of Integer)
            Dim pos As Integer = 0
            For i = 0 To Blocks.Count - 1
                If pos >= start AndAlso pos < [end] Then result.Add(i)
                pos += Blocks(i).Text().Length
            Next
            Return result
        End Function

        ''' <summary>Page of a position: 1 + the breaks that start before it.</summary>
        Friend Function PageOf(pos As Integer) As Integer
            Dim page As Integer = 1
            Dim start As Integer = 0
            For Each b In Blocks
                If start >= pos Then Exit For
                If b.IsBreak Then page += 1
                start += b.Text().Length
            Next
            Return page
        End Function

        ''' <summary>Start of page n (the last page when n is past the end).</summary>
        Friend Function PageStart(n As Integer) As Integer
            Dim page As Integer = 1, pos As Integer = 0, lastStart As Integer = 0
            For Each b In Blocks
                If page = n Then Return pos
                pos += b.Text().Length
                If b.IsBreak Then
                    page += 1
                    lastStart = pos
                End If
            Next
            Return If(page = n, pos, lastStart)
        End Function

        ''' <summary>[start, end) of section k, its closing break included.</summary>
        Friend Function SectionSpan(k As Integer) As Integer()
            Dim section As Integer = 1, pos As Integer = 0, start As Integer = 0
            For Each b In Blocks
                pos += b.Text().Length
                If b.Kind = BlockKind.SectionBreak Then
                    If section = k Then Return {start, pos}
                    section += 1
                    start = pos
                End If
            Next
            If section = k Then Return {start, pos}
            Throw New ArgumentOutOfRangeException(NameOf(k), "The document has no section " & k)
        End Function

        ''' <summary>The run carrying a bookmark and its [start, end) span, or Nothing.</summary>
        Friend Function FindBookmark(name As String, ByRef start As Integer, ByRef [end] As Integer) As TextRun
            Dim pos As Integer = 0
            For Each b In Blocks
                If b.Kind = BlockKind.Paragraph Then
                    Dim found = FindIn(b.Runs, name, pos, start, [end])
                    If found IsNot Nothing Then Return found
                ElseIf b.Kind = BlockKind.Table Then
                    Dim cellPos As Integer = pos
                    For Each row In b.Rows
                        For Each cell In row
                            Dim found = FindIn(cell, name, cellPos, start, [end])
                            If found IsNot Nothing Then Return found
                            cellPos += Block.RunsText(cell).Length + 2
                        Next
                        cellPos += 2
                    Next
                End If
                pos += b.Text().Length
            Next
            Return Nothing
        End Function

        Private Shared Function FindIn(runs As List(Of TextRun), name As String, pos As Integer, ByRef start As Integer, ByRef [end] As Integer) As TextRun
            For Each r In runs
                If name.Equals(r.Bookmark) Then
                    start = pos
                    [end] = pos + r.Text.Length
                    Return r
                End If
                pos += r.Text.Length
            Next
            Return Nothing
        End Function
    End Class

    Public Class Range
        Private ReadOnly doc As Document
        Private ReadOnly writeText As Action(Of String)
        Public ReadOnly Property Start As Integer
        Public ReadOnly Property [End] As Integer

        Friend Sub New(doc As Document, start As Integer, [end] As Integer, Optional writeText As Action(Of String) = Nothing)
            Me.doc = doc
            Me.Start = start
            Me.End = [end]
            Me.writeText = writeText
        End Sub

        ''' <summary>Writing is for a cell's or a bookmark's range: its text is replaced, the bookmark kept.</summary>
        Public Property Text As String
            Get
                Dim content As String = doc.Content
                Dim s As Integer = Math.Min(Start, content.Length)
                Return content.Substring(s, Math.Min([End], content.Length) - s)
            End Get
            Set(value As String)
                ' Word lets the text of any range be set. Here every range not made by a cell or a
                ' bookmark throws NotSupportedException.
                If writeText Is Nothing Then Throw New NotSupportedException("Only a cell's or a bookmark's text can be written.")
                writeText(If(value, "").Replace(vbCrLf, vbCr).Replace(vbLf, vbCr))
                doc.Saved = False
            End Set
        End Property

        Public ReadOnly Property Tables As Tables
            Get
                Dim list As New List(Of Table)
                ' Only tables that start inside the range are listed. In Word, a range that starts
                ' inside a table also returns that table.
                For Each i In doc.BlocksIn(Start, [End])
                    If doc.Blocks(i).Kind = BlockKind.Table Then list.Add(New Table(doc, doc.Blocks(i)))
                Next
                Return New Tables(list)
            End Get
        End Property

        Public ReadOnly Property Paragraphs As Paragraphs
            Get
                Dim list As New List(Of Range)
                For Each i In doc.BlocksIn(Start, [End])
                    ' Only paragraph blocks that start inside the range count, so the paragraphs
                    ' in table cells are left out, unlike Word, which counts each cell's
                    ' paragraphs too.
                    If doc.Blocks(i).Kind = BlockKind.Paragraph Then
                        Dim s As Integer = doc.BlockStart(i)
                        list.Add(New Range(doc, s, s + doc.Blocks(i).Text().Length))
                    End If
                Next
                Return New Paragraphs(list)
            End Get
        End Property

        ''' <summary>Removes the whole blocks that start inside the range.</summary>
        Public Sub Delete()
            ' Only whole blocks that start inside [Start, End) go. A block that starts before
            ' Start stays even when the range reaches into it. Word deletes exactly the characters
            ' in the range.
            Dim indexes = doc.BlocksIn(Start, [End])
            For k = indexes.Count - 1 To 0 Step -1
                doc.Blocks.RemoveAt(indexes(k))
            Next
            doc.Saved = False
        End Sub

        ''' <summary>Puts copies of the whole blocks inside the range aside, without bookmark names.</summary>
        Public Sub Copy()
            ' Whole blocks go into a list shared by every document rather than the system
            ' clipboard, and a block that starts before Start is left out. Word copies exactly the
            ' range's characters.
            Document.clipboard = doc.BlocksIn(Start, [End]).ConvertAll(Function(i) doc.Blocks(i).Clone(False))
        End Sub

        Public Sub [Select]()
            doc.Application.Selection.SetSpan(Start, [End])
        End Sub
    End Class

    Public Class Selection
        Private ReadOnly doc As Document
        Public ReadOnly Property Start As Integer
        Public ReadOnly Property [End] As Integer

        Friend Sub New(doc As Document)
            Me.doc = doc
        End Sub

        Friend Sub SetSpan(start As Integer, [end] As Integer)
            _Start = start
            _End = [end]
        End Sub

        ''' <summary>
        ''' Bookmark: Name is the bookmark and it is selected. Section: Name is the section number.
        ''' Page: Which is wdGoToAbsolute and Count the page. Returns the range moved to.
        ''' </summary>
        Public Function [GoTo](Optional What As WdGoToItem = WdGoToItem.wdGoToPage, Optional Which As WdGoToDirection = WdGoToDirection.wdGoToAbsolute, Optional Count As Integer = 1, Optional Name As String = Nothing) As Range
            Dim s As Integer, e As Integer
            Select Case What
                Case WdGoToItem.wdGoToBookmark
                    If doc.FindBookmark(Name, s, e) Is Nothing Then Throw New ArgumentException("No bookmark named " & Name)
                Case WdGoToItem.wdGoToSection
                    s = doc.SectionSpan(CInt(Name))(0)
                    e = s
                Case Else
                    ' Which is ignored and every page jump is absolute. Word also moves to the
                    ' next or previous page with it.
                    s = doc.PageStart(Count)
                    e = s
            End Select
            SetSpan(s, e)
            Return New Range(doc, s, e)
        End Function

        Public Function Information(Type As WdInformation) As Integer
            ' Type is ignored and the result is always the page of the selection's end. Pages here
            ' are counted only from page and section breaks, whereas Word counts the pages its
            ' layout makes.
            Return doc.PageOf([End])
        End Function

        ''' <summary>Inserts what Range.Copy put aside at the selection and moves past it.</summary>
        Public Sub PasteAndFormat(Type As WdRecoveryType)
            ' Type is ignored. The blocks go in before the first block starting at or after Start,
            ' not at Start itself, so a selection inside a paragraph pastes after that paragraph.
            ' Word pastes at the exact position.
            Dim index As Integer = doc.BlockAt(Start)
            Dim pasted = Document.clipboard.ConvertAll(Function(b) b.Clone(False))
            doc.Blocks.InsertRange(index, pasted)
            Dim after As Integer = doc.BlockStart(index + pasted.Count)
            SetSpan(after, after)
            doc.Saved = False
        End Sub
    End Class

    Public Class Bookmarks
        Private ReadOnly doc As Document

        Friend Sub New(doc As Document)
            Me.doc = doc
        End Sub

        Public Function Exists(Name As String) As Boolean
            Return doc.FindBookmark(Name, 0, 0) IsNot Nothing
        End Function

        Default Public ReadOnly Property Item(name As String) As Bookmark
            Get
                If Not Exists(name) Then Throw New ArgumentException("No bookmark named " & name)
                Return New Bookmark(doc, name)
            End Get
        End Property
    End Class

    Public Class Bookmark
        Private ReadOnly doc As Document
        Public ReadOnly Property Name As String

        Friend Sub New(doc As Document, name As String)
            Me.doc = doc
            Me.Name = name
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Dim s As Integer, e As Integer
                Dim run As TextRun = doc.FindBookmark(Name, s, e)
                ' Writing swaps the run's text and keeps the bookmark name on it. In Word,
                ' replacing a bookmark's whole text through its Range removes the bookmark.
                Return New Range(doc, s, e, Sub(text) run.Text = text)
            End Get
        End Property
    End Class

    Public Class Sections
        Private ReadOnly doc As Document

        Friend Sub New(doc As Document)
            Me.doc = doc
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                Dim span = doc.SectionSpan(index)
                Return New Section(New Range(doc, span(0), span(1)))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return 1 + doc.Blocks.FindAll(Function(b) b.Kind = BlockKind.SectionBreak).Count
            End Get
        End Property
    End Class

    Public Class Section
        Public ReadOnly Property Range As Range

        Friend Sub New(range As Range)
            Me.Range = range
        End Sub
    End Class

    Public Class Paragraphs
        Private ReadOnly list As List(Of Range)

        Friend Sub New(list As List(Of Range))
            Me.list = list
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Paragraph
            Get
                Return New Paragraph(list(index - 1))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property
    End Class

    Public Class Paragraph
        Public ReadOnly Property Range As Range

        Friend Sub New(range As Range)
            Me.Range = range
        End Sub
    End Class

    Public Class Tables
        Private ReadOnly list As List(Of Table)

        Friend Sub New(list As List(Of Table))
            Me.list = list
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Table
            Get
                Return list(index - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    Public Class Table
        Friend ReadOnly doc As Document
        Friend ReadOnly block As Block

        Friend Sub New(doc As Document, block As Block)
            Me.doc = doc
            Me.block = block
        End Sub

        Public ReadOnly Property Rows As Rows
            Get
                Return New Rows(Me)
            End Get
        End Property

        Public ReadOnly Property Columns As Columns
            Get
                Return New Columns(block.Rows.Max(Function(r) r.Count))
            End Get
        End Property

        Public Function Cell(Row As Integer, Column As Integer) As Cell
            Return New Cell(Me, Row, Column)
        End Function

    End Class

    Public Class Rows
        Private ReadOnly table As Table

        Friend Sub New(table As Table)
            Me.table = table
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                If index < 1 OrElse index > Count Then Throw New ArgumentOutOfRangeException(NameOf(index))
                Return New Row(table, index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return table.block.Rows.Count
            End Get
        End Property
    End Class

    Public Class Row
        Private ReadOnly table As Table
        Private ReadOnly index As Integer

        Friend Sub New(table As Table, index As Integer)
            Me.table = table
            Me.index = index
        End Sub

        Public ReadOnly Property Cells As Cells
            Get
                Return New Cells(table, index)
            End Get
        End Property
    End Class

    Public Class Cells
        Private ReadOnly table As Table
        Private ReadOnly row As Integer

        Friend Sub New(table As Table, row As Integer)
            Me.table = table
            Me.row = row
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Cell
            Get
                Return New Cell(table, row, index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return table.block.Rows(row - 1).Count
            End Get
        End Property
    End Class

    Public Class Columns
        Public ReadOnly Property Count As Integer

        Friend Sub New(count As Integer)
            Me.Count = count
        End Sub
    End Class

    Public Class Cell
        Private ReadOnly table As Table
        Private ReadOnly row As Integer
        Private ReadOnly column As Integer

        Friend Sub New(table As Table, row As Integer, column As Integer)
            If row < 1 OrElse row > table.block.Rows.Count OrElse column < 1 OrElse column > table.block.Rows(row - 1).Count Then
                Throw New ArgumentOutOfRangeException(NameOf(column), "The requested member of the collection does not exist.")
            End If
            Me.table = table
            Me.row = row
            Me.column = column
        End Sub

        ''' <summary>The cell's text + CR BEL; writing replaces the text and keeps a bookmark on its first run.</summary>
        Public ReadOnly Property Range As Range
            Get
                Dim rows = table.block.Rows
                Dim pos As Integer = table.doc.BlockStart(table.doc.Blocks.IndexOf(table.block))
                For r = 0 To row - 1
                    For c = 0 To If(r = row - 1, column - 2, rows(r).Count - 1)
                        pos += Block.RunsText(rows(r)(c)).Length + 2
                    Next
                    If r < row - 1 Then pos += 2
                Next
                Dim runs = rows(row - 1)(column - 1)
                Return New Range(table.doc, pos, pos + Block.RunsText(runs).Length + 2,
                                 Sub(value)
                                     Dim bookmark As String = If(runs.Count > 0, runs(0).Bookmark, Nothing)
                                     runs.Clear()
                                     runs.Add(New TextRun(value, bookmark))
                                 End Sub)
            End Get
        End Property
    End Class

End Namespace

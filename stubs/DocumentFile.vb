' Stand-in for Word's document file: Word cannot run here, so a document is kept as plain,
' hand-writable text, one block a line:
'   P text          a paragraph; {name:text} is a run that carries the bookmark "name"
'   T               starts a table; each following "R cell|cell|..." line is one of its rows
'   PAGE, SECTION   a page break, a section break (a section break starts a page too)
'   PROTECT type password, SHAPE name text   the protection and the shapes (the watermark)
' In text, \\ \{ \} \| \n and \s stand for a backslash, braces, a bar, a paragraph mark and a space.
' Lines starting with # are comments.
Imports System.IO
Imports System.Text

Namespace Microsoft.Office.Interop.Word

    Public Class Shapes
        Private ReadOnly list As New List(Of Shape)

        ''' <summary>
        ''' Every argument but Text is ignored and the new shape keeps an empty Name. Word instead
        ''' applies the preset, font, size, bold, italic and position to the new WordArt shape and
        ''' gives it a generated name.
        ''' </summary>
        Public Function AddTextEffect(PresetTextEffect As Microsoft.Office.Core.MsoPresetTextEffect, Text As String, FontName As String, FontSize As Single,
                                      FontBold As Microsoft.Office.Core.MsoTriState, FontItalic As Microsoft.Office.Core.MsoTriState, Left As Single, Top As Single) As Shape
            Dim shape As New Shape(Me, Text)
            list.Add(shape)
            Return shape
        End Function

        ''' <summary>
        ''' Only a name is accepted here, and a missing name throws ArgumentException. Word's Item
        ''' also takes a 1-based index and raises a COMException when the member does not exist.
        ''' </summary>
        Default Public ReadOnly Property Item(name As String) As Shape
            Get
                Dim shape As Shape = list.Find(Function(s) s.Name = name)
                If shape Is Nothing Then Throw New ArgumentException("No shape named " & name)
                Return shape
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator
            Return New List(Of Shape)(list).GetEnumerator()
        End Function

        Friend Sub Remove(shape As Shape)
            list.Remove(shape)
        End Sub
    End Class

    Public Class Shape
        Private ReadOnly owner As Shapes
        Public Property Name As String = ""
        ''' <summary>
        ''' Word's Shape has no Text property. There the text is read through TextEffect or
        ''' TextFrame.
        ''' </summary>
        Public ReadOnly Property Text As String

        Friend Sub New(owner As Shapes, text As String)
            Me.owner = owner
            Me.Text = text
        End Sub

        Public Sub Delete()
            owner.Remove(Me)
        End Sub
    End Class

    Friend Module DocumentFile

        Public Sub Write(doc As Document, fileName As String)
            Dim sb As New StringBuilder()
            For Each b In doc.Blocks
                Select Case b.Kind
                    Case BlockKind.Paragraph
                        sb.Append("P ").Append(FormatRuns(b.Runs)).Append(vbLf)
                    Case BlockKind.Table
                        sb.Append("T").Append(vbLf)
                        For Each row In b.Rows
                            sb.Append("R ").Append(String.Join("|", row.ConvertAll(Function(cell) FormatRuns(cell)))).Append(vbLf)
                        Next
                    Case BlockKind.PageBreak
                        sb.Append("PAGE").Append(vbLf)
                    Case BlockKind.SectionBreak
                        sb.Append("SECTION").Append(vbLf)
                End Select
            Next
            If doc.ProtectionType <> WdProtectionType.wdNoProtection Then
                sb.Append("PROTECT ").Append(CInt(doc.ProtectionType)).Append(" ").Append(EscapeField(doc.ProtectionPassword)).Append(vbLf)
            End If
            For Each shape As Shape In doc.Shapes
                sb.Append("SHAPE ").Append(EscapeField(shape.Name)).Append(" ").Append(EscapeField(shape.Text)).Append(vbLf)
            Next
            File.WriteAllText(fileName, sb.ToString(), New UTF8Encoding(False))
        End Sub

        Public Function Read(fileName As String) As Document
            Dim doc As New Document()
            Dim table As Block = Nothing
            For Each line In File.ReadAllLines(fileName, Encoding.UTF8)
                Dim word As String = line.Split(" "c)(0)
                Dim rest As String = If(line.Length > word.Length, line.Substring(word.Length + 1), "")
                If word <> "R" Then table = Nothing
                Select Case word
                    Case "", "#"
                    Case "P"
                        Dim b As New Block(BlockKind.Paragraph)
                        b.Runs = ParseRuns(rest)
                        doc.Blocks.Add(b)
                    Case "T"
                        table = New Block(BlockKind.Table)
                        doc.Blocks.Add(table)
                    Case "R"
                        If table Is Nothing Then Throw New InvalidDataException("A row outside a table: " & line)
                        table.Rows.Add(SplitUnescaped(rest, "|"c).ConvertAll(Function(cell) ParseRuns(cell)))
                    Case "PAGE"
                        doc.Blocks.Add(New Block(BlockKind.PageBreak))
                    Case "SECTION"
                        doc.Blocks.Add(New Block(BlockKind.SectionBreak))
                    Case "PROTECT"
                        Dim parts = SplitUnescaped(rest, " "c)
                        doc.ProtectionType = CType(CInt(parts(0)), WdProtectionType)
                        doc.ProtectionPassword = If(parts.Count > 1, Unescape(parts(1)), "")
                    Case "SHAPE"
                        Dim parts = SplitUnescaped(rest, " "c)
                        doc.Shapes.AddTextEffect(0, Unescape(parts(1)), "", 0, 0, 0, 0, 0).Name = Unescape(parts(0))
                    Case Else
                        If Not line.StartsWith("#") Then Throw New InvalidDataException("Unknown line: " & line)
                End Select
            Next
            Return doc
        End Function

        Private Function FormatRuns(runs As List(Of TextRun)) As String
            Dim sb As New StringBuilder()
            For Each r In runs
                If r.Bookmark Is Nothing Then
                    sb.Append(Escape(r.Text))
                Else
                    sb.Append("{").Append(r.Bookmark).Append(":").Append(Escape(r.Text)).Append("}")
                End If
            Next
            Return sb.ToString()
        End Function

        Private Function ParseRuns(text As String) As List(Of TextRun)
            Dim runs As New List(Of TextRun)
            Dim sb As New StringBuilder()
            Dim bookmark As String = Nothing
            Dim i As Integer = 0
            While i < text.Length
                Dim c As Char = text(i)
                If c = "\"c AndAlso i + 1 < text.Length Then
                    i += 1
                    sb.Append(Unescape("\" & text(i)))
                ElseIf c = "{"c Then
                    If sb.Length > 0 Then runs.Add(New TextRun(sb.ToString()))
                    sb.Clear()
                    Dim colon As Integer = text.IndexOf(":"c, i)
                    bookmark = text.Substring(i + 1, colon - i - 1)
                    i = colon
                ElseIf c = "}"c Then
                    runs.Add(New TextRun(sb.ToString(), bookmark))
                    sb.Clear()
                    bookmark = Nothing
                Else
                    sb.Append(c)
                End If
                i += 1
            End While
            If sb.Length > 0 Then runs.Add(New TextRun(sb.ToString()))
            Return runs
        End Function

        Private Function Escape(text As String) As String
            Return text.Replace("\", "\\").Replace("{", "\{").Replace("}", "\}").Replace("|", "\|").Replace(vbCr, "\n")
        End Function

        ''' <summary>A whole field (a name, a password, a shape's text): spaces are escaped too.</summary>
        Private Function EscapeField(text As String) As String
            Return Escape(text).Replace(" ", "\s")
        End Function

        Private Function Unescape(text As String) As String
            Dim sb As New StringBuilder()
            Dim i As Integer = 0
            While i < text.Length
                If text(i) = "\"c AndAlso i + 1 < text.Length Then
                    i += 1
                    sb.Append(If(text(i) = "n"c, vbCr, If(text(i) = "s"c, " ", text(i))))
                Else
                    sb.Append(text(i))
                End If
                i += 1
            End While
            Return sb.ToString()
        End Function

        ''' <summary>Splits at separators that no backslash escapes; the parts keep their escapes.</summary>
        Private Function SplitUnescaped(text As String, separator As Char) As List(Of String)
            Dim parts As New List(Of String)
            Dim start As Integer = 0, i As Integer = 0
            While i < text.Length
                If text(i) = "\"c Then
                    i += 1
                ElseIf text(i) = separator Then
                    parts.Add(text.Substring(start, i - start))
                    start = i + 1
                End If
                i += 1
            End While
            parts.Add(text.Substring(start))
            Return parts
        End Function
    End Module

End Namespace

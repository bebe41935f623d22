Imports System.Data.SQLite
Imports Microsoft.Office.Interop

''' <summary>
''' A stand-in recommendation document of a doc type, opened from stubs/templates in one work folder
''' with a fresh base.db (made from src/base.sql) beside it, as Word would hand it to the add-in.
''' </summary>
Public Module TestDocuments
    ' DBHelper fixes base.db's path the first time it is used, so every test shares one folder.
    Public ReadOnly WorkFolder As String = Path.Combine(Path.GetTempPath(), "peltafen-tests-" & Process.GetCurrentProcess().Id)

    Public Function OpenTemplate(docType As String) As Word.Document
        Directory.CreateDirectory(WorkFolder)
        Dim dbFile As String = Path.Combine(WorkFolder, "base.db")
        If File.Exists(dbFile) Then File.Delete(dbFile)
        Using conn As New SQLiteConnection("Data Source=" & dbFile)
            conn.Open()
            Using cmd As New SQLiteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "base.sql")), conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Dim docFile As String = Path.Combine(WorkFolder, docType & ".txt")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "templates", docType & ".txt"), docFile, True)
        g_form = Nothing
        g_doc = Word.Document.Open(docFile)
        g_docType = docType
        Return g_doc
    End Function

    ''' <summary>The document as saved: reopened from its file.</summary>
    Public Function Reopen(doc As Word.Document) As Word.Document
        Return Word.Document.Open(Path.Combine(doc.Path, doc.Name))
    End Function
End Module

' Plays Word's part: opens a recommendation document (the Word stand-in's plain text file) in a work
' folder with base.db beside it, lets the add-in build its toolbar, shows the toolbar's buttons and
' runs what each button's OnAction names, as the document's macros would.
' Usage: Example.exe <doc type: 1 2 3 4 5 A B C> <work folder>
Imports System.Data.SQLite
Imports Microsoft.Office.Interop
Imports PeltaFen

Module Example
    Dim doc As Word.Document
    Dim docType As String
    ReadOnly com As New PeltaFenCom()
    Dim window As Form
    Dim bar As FlowLayoutPanel

    Function Main(args As String()) As Integer
        If args.Length <> 2 OrElse Array.IndexOf(New String() {"1", "2", "3", "4", "5", "A", "B", "C"}, args(0)) < 0 Then
            Console.Error.WriteLine("Usage: Example.exe <doc type: 1 2 3 4 5 A B C> <work folder>")
            Return 1
        End If
        docType = args(0)
        Dim folder As String = Path.GetFullPath(args(1))
        Dim here As String = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(folder)
        ' A document already in the folder is reopened as it was last saved.
        Dim docFile As String = Path.Combine(folder, docType & ".txt")
        If Not File.Exists(docFile) Then File.Copy(Path.Combine(here, "templates", docType & ".txt"), docFile)
        Dim dbFile As String = Path.Combine(folder, "base.db")
        If Not File.Exists(dbFile) Then
            Using conn As New SQLiteConnection("Data Source=" & dbFile)
                conn.Open()
                Using cmd As New SQLiteCommand(File.ReadAllText(Path.Combine(here, "base.sql")), conn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End If

        doc = Word.Document.Open(docFile)
        com.addbutton(doc, docType)
        window = New Form With {.Text = doc.Name & " - Word", .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .StartPosition = FormStartPosition.CenterScreen}
        bar = New FlowLayoutPanel With {.AutoSize = True}
        window.Controls.Add(bar)
        ShowButtons()
        Application.Run(window)
        Return 0
    End Function

    ''' <summary>One button per control of the document's toolbar, as the document holds them.</summary>
    Sub ShowButtons()
        bar.Controls.Clear()
        For Each control As Microsoft.Office.Core.CommandBarButton In doc.CommandBars("My_Custom_Bar").Controls
            Dim button As New Button With {.Text = control.Caption, .Enabled = control.Enabled, .Tag = control.OnAction, .AutoSize = True}
            AddHandler button.Click, AddressOf ButtonClick
            bar.Controls.Add(button)
        Next
    End Sub

    Sub ButtonClick(sender As Object, e As EventArgs)
        Dim action As String = sender.Tag
        Select Case action
            Case "OpenForm"
                Select Case docType
                    Case "1" : com.test30(doc, docType)
                    Case "2" : com.test2(doc, docType)
                    Case "3" : com.ShowHighTechnologyProgress(doc, docType)
                    Case "4" : com.ShowHighTechnologyProgress2(doc, docType)
                    Case "5" : com.ShowHighPatent(doc, docType)
                    Case "A" : com.test3(doc, docType)
                    Case "B" : com.test4(doc, docType)
                    Case "C" : com.test5(doc, docType)
                End Select
            Case "CheckProtectionDoc" : com.CheckProtectionDoc(docType)
            Case "relieveProtectionDoc" : com.relieveProtectionDoc(docType)
            Case "CloseForm"
                If com.CloseForm(doc) Then
                    window.Close()
                    Return
                End If
            Case Else
                ' PrintWord and Show_Msg are the document's own macros.
                MsgBox(action & " is a macro of the document itself, not part of this project: nothing to do here.", MsgBoxStyle.OkOnly, "Word")
        End Select
        ShowButtons()
    End Sub
End Module

Imports System.Data.SQLite
''' <summary>
''' Keeps one shared SQLite connection to base.db in the document's folder. GetConn creates it
''' lazily, OpenConn opens it and reports failures with a message box instead of throwing, and
''' doOpenConn combines both. OpenConn and CloseConn use conn directly, so GetConn must have run
''' first.
''' </summary>
Module DBHelper
    Dim conn As SQLiteConnection
    ''' <summary>
    ''' Evaluated once, when the module is first used, so g_doc must already be set.
    ''' </summary>
    Dim filePath As String = g_doc.Path & "\base.db"
    Dim dbPath As String = "Data Source=" & filePath
    Public Function GetConn() As SQLiteConnection
        If conn Is Nothing Then
            conn = New SQLiteConnection
            conn.ConnectionString = dbPath
        End If
        Return conn
    End Function
    Public Sub OpenConn()
        Try
            Dim isExist As Boolean = IO.File.Exists(filePath)
            If Not isExist Then
                Throw New Exception
            End If
            conn.Open()
        Catch ex As Exception
            If g_form IsNot Nothing Then
                g_tvCode.Focus()
            End If
            MsgBox("获取数据失败：请检查base.db文件是否和文档在同一目录下", , "提示")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the connection unless it is open already; False when base.db cannot be opened.
    ''' </summary>
    Public Function doOpenConn() As Boolean
        GetConn()
        If conn.State = ConnectionState.Open Then
            Return True
        End If
        OpenConn()
        Return conn.State = ConnectionState.Open
    End Function
    Public Sub CloseConn()
        conn.Close()
    End Sub
End Module

''' <summary>
''' Represents one course row and loads all rows of one kind from the local SQLite table
''' tt_lesson_info. GetBeanByWord opens the shared connection through DBHelper, filters by the
''' docType argument and maps each row into a new LessonsInfo. The Finally block closes the
''' connection on every path, so the caller gets a list that may be partial or empty when a read
''' fails.
''' </summary>
Public Class LessonsInfo

    Private _id As String
    Public Property Id() As String
        Get
            Return _id
        End Get
        Set(ByVal value As String)
            _id = value
        End Set
    End Property
    Private _lessonName As String
    Public Property LessonName() As String
        Get
            Return _lessonName
        End Get
        Set(ByVal value As String)
            _lessonName = value
        End Set
    End Property
    Private _teachObj As String
    Public Property TeachObj() As String
        Get
            Return _teachObj
        End Get
        Set(ByVal value As String)
            _teachObj = value
        End Set
    End Property
    Private _classHours As String
    Public Property ClassHours() As String
        Get
            Return _classHours
        End Get
        Set(ByVal value As String)
            _classHours = value
        End Set
    End Property
    
    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String), ByVal docType As String) As List(Of LessonsInfo)
        Dim list As List(Of LessonsInfo) = New List(Of LessonsInfo)()
        Try
            If DBHelper.doOpenConn() Then
                ' docType is passed as a bound parameter, so its value is matched literally
                ' against the type column rather than spliced into the SQL text.
                Dim sqlStr As String = "select * from tt_lesson_info where type=@docType"
                Dim command As New SQLite.SQLiteCommand(sqlStr, DBHelper.GetConn)
                command.Parameters.Add(New SQLite.SQLiteParameter("@docType", docType))
                Dim reader As SQLite.SQLiteDataReader = command.ExecuteReader()
                While reader.Read
                    Dim lessonInfo As New LessonsInfo
                    lessonInfo.Id = reader("id").ToString
                    lessonInfo.LessonName = reader("lesson_name").ToString
                    lessonInfo.TeachObj = reader("teach_obj").ToString
                    lessonInfo.ClassHours = reader("class_hours").ToString
                    list.Add(lessonInfo)
                End While
                reader.Close()
            End If
        Catch ex As Exception
            ' Errors are shown to the user and swallowed, and rows read before the failure stay in
            ' the returned list.
            alertMsg(ex.Message, "提示")
        Finally
            DBHelper.CloseConn()
        End Try
        Return list
    End Function
End Class

''' <summary>
''' Models one entry of the nominee's work history and loads every entry from ts_nominee_resume in
''' the local SQLite database. GetBeanByWord opens the shared DBHelper connection and runs a single
''' query that also looks up the title name from the CODE table. It builds one NomineeResume per row
''' and closes the connection in Finally.
''' </summary>
Public Class NomineeResume
    Private _id As String
    Public Property ID() As String
        Get
            Return _id
        End Get
        Set(ByVal Value As String)
            _id = Value
        End Set
    End Property
    Private _workTimeStart As String
    Public Property WorkTimeStart() As String
        Get
            Return _workTimeStart
        End Get
        Set(ByVal Value As String)
            _workTimeStart = Value
        End Set
    End Property
    Private _workTimeEnd As String
    Public Property WorkTimeEnd() As String
        Get
            Return _workTimeEnd
        End Get
        Set(ByVal Value As String)
            _workTimeEnd = Value
        End Set
    End Property
    Private _workSpace As String
    Public Property WorkSpace() As String
        Get
            Return _workSpace
        End Get
        Set(ByVal Value As String)
            _workSpace = Value
        End Set
    End Property
    Private _workUnit As String
    Public Property WorkUnit() As String
        Get
            Return _workUnit
        End Get
        Set(ByVal Value As String)
            _workUnit = Value
        End Set
    End Property
    ''' <summary>
    ''' Display name for WorkTitle, taken from the CODE row tagged 'technicalTitle'. It is empty
    ''' text when the code has no match.
    ''' </summary>
    Private _workTitleName As String
    Public Property WorkTitleName() As String
        Get
            Return _workTitleName
        End Get
        Set(ByVal Value As String)
            _workTitleName = Value
        End Set
    End Property
    Private _workTitle As String
    Public Property WorkTitle() As String
        Get
            Return _workTitle
        End Get
        Set(ByVal Value As String)
            _workTitle = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Takes no checkInfoList, so an empty history is returned without any required-field message,
    ''' unlike the Project, ProposerInfo and Treastise loaders.
    ''' </summary>
    Public Function GetBeanByWord() As List(Of NomineeResume)
        Dim list As List(Of NomineeResume) = New List(Of NomineeResume)()
        Try
            If DBHelper.doOpenConn() Then
                ' There is no WHERE clause, so every row in the table belongs to the result. Rows
                ' come in the order SQLite returns them, since there is no ORDER BY.
                Dim sqlStr As String = "select *,(SELECT c.NAME FROM CODE c WHERE c.CODE = work_title AND c.TAG = 'technicalTitle') AS work_title_name from ts_nominee_resume "
                Dim command As New SQLite.SQLiteCommand(sqlStr, DBHelper.GetConn)
                Dim reader As SQLite.SQLiteDataReader = command.ExecuteReader()
                While reader.Read
                    Dim tsNomineeResume As New NomineeResume
                    tsNomineeResume.ID = reader("id").ToString
                    tsNomineeResume.WorkTimeStart = reader("work_time_start").ToString
                    tsNomineeResume.WorkTimeEnd = reader("work_time_end").ToString
                    tsNomineeResume.WorkSpace = reader("work_space").ToString
                    tsNomineeResume.WorkUnit = reader("work_unit").ToString
                    tsNomineeResume.WorkTitle = reader("work_title").ToString
                    tsNomineeResume.WorkTitleName = reader("work_title_name").ToString
                    list.Add(tsNomineeResume)
                End While
                reader.Close()
            End If
        Catch ex As Exception
            ' Errors are alerted and swallowed. Entries read before the failure stay in the list,
            ' and the Finally block still closes the connection.
            alertMsg(ex.Message, "提示")
        Finally
            DBHelper.CloseConn()
        End Try
        Return list
    End Function

End Class

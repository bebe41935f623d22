''' <summary>
''' One prize won by the nominee. Level, time and ranking stay text as stored.
''' </summary>
Public Class Award
    Private _id As String
    Public Property Id() As String
        Get
            Return _id
        End Get
        Set(ByVal Value As String)
            _id = Value
        End Set
    End Property

    Private _awardProject As String
    Public Property AwardProject() As String
        Get
            Return _awardProject
        End Get
        Set(ByVal Value As String)
            _awardProject = Value
        End Set
    End Property

    Private _awardTime As String
    Public Property AwardTime() As String
        Get
            Return _awardTime
        End Get
        Set(ByVal Value As String)
            _awardTime = Value
        End Set
    End Property

    Private _awardName As String
    Public Property AwardName() As String
        Get
            Return _awardName
        End Get
        Set(ByVal Value As String)
            _awardName = Value
        End Set
    End Property

    Private _awardLevel As String
    Public Property AwardLevel() As String
        Get
            Return _awardLevel
        End Get
        Set(ByVal Value As String)
            _awardLevel = Value
        End Set
    End Property

    Private _awardDepartment As String
    Public Property AwardDepartment() As String
        Get
            Return _awardDepartment
        End Get
        Set(ByVal Value As String)
            _awardDepartment = Value
        End Set
    End Property

    Private _awardRanking As String
    Public Property AwardRanking() As String
        Get
            Return _awardRanking
        End Get
        Set(ByVal Value As String)
            _awardRanking = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns every row of ts_award_info. The award section message is appended when nothing
    ''' was read, which also covers a failed query that was only shown to the user.
    ''' </summary>
    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String)) As List(Of Award)
        ' The list is created before the Try so that it is still returned after a failure, holding
        ' any rows read before the exception.
        Dim list As List(Of Award) = New List(Of Award)
        Try
            ' When the connection does not open, no query runs and the list stays empty, so the
            ' caller still gets the required-section message below.
            If DBHelper.doOpenConn() Then
                ' There is no WHERE or ORDER BY, so every call reads the whole table, in whatever
                ' order SQLite returns the rows.
                Dim sqlStr As String = "select * from ts_award_info "
                Dim command As New SQLite.SQLiteCommand(sqlStr, DBHelper.GetConn)
                Dim reader As SQLite.SQLiteDataReader = command.ExecuteReader()
                While reader.Read
                    Dim tsawardInfo = New Award
                    ' ToString turns a database NULL into an empty string rather than Nothing, so
                    ' blank columns reach callers as empty text.
                    tsawardInfo.Id = reader("id").ToString
                    tsawardInfo.AwardProject = reader("award_project").ToString
                    tsawardInfo.AwardTime = reader("award_time").ToString
                    tsawardInfo.AwardName = reader("award_name").ToString
                    tsawardInfo.AwardLevel = reader("award_level").ToString
                    tsawardInfo.AwardDepartment = reader("award_department").ToString
                    tsawardInfo.AwardRanking = reader("award_ranking").ToString
                    list.Add(tsawardInfo)
                End While
                ' The reader is closed here, ahead of the Finally block that closes the shared
                ' connection.
                reader.Close()
            End If
        Catch ex As Exception
            ' The error is only shown, not rethrown, so the caller cannot tell a failed read from
            ' an empty table.
            alertMsg(ex.Message, "提示")
        Finally
            ' This runs even when doOpenConn returned False, so CloseConn is called whether or not
            ' a connection was opened.
            DBHelper.CloseConn()
        End Try
        ' Only an empty list triggers the message. Rows with blank fields are accepted as
        ' filled.
        If list.Count = 0 Then
            ' checkInfoList must not be Nothing, because this Add runs outside the Try and a null
            ' list would throw to the caller.
            checkInfoList.Add("四、被提名人近五年主要科研获奖情况 必须填写")
        End If
        Return list
    End Function
End Class

''' <summary>
''' Represents one research project of the nominee and loads every row of ts_project_info from the
''' local SQLite database into a list. GetBeanByWord opens the shared DBHelper connection, maps each
''' row to a new Project and closes the connection in Finally. It appends a required-section message
''' to checkInfoList when the list comes back empty.
''' </summary>
Public Class Project
    Private _id As String
    Public Property Id() As String
        Get
            Return _id
        End Get
        Set(ByVal Value As String)
            _id = Value
        End Set
    End Property
    Private _projectName As String
    Public Property ProjectName() As String
        Get
            Return _projectName
        End Get
        Set(ByVal Value As String)
            _projectName = Value
        End Set
    End Property
    Private _projectSource As String
    Public Property ProjectSource() As String
        Get
            Return _projectSource
        End Get
        Set(ByVal Value As String)
            _projectSource = Value
        End Set
    End Property
    ''' <summary>
    ''' Cost, like the dates and ranking, is kept as the text stored in the column, and nothing here
    ''' parses or checks it.
    ''' </summary>
    Private _projectCost As String
    Public Property ProjectCost() As String
        Get
            Return _projectCost
        End Get
        Set(ByVal Value As String)
            _projectCost = Value
        End Set
    End Property
    Private _projectTimeStart As String
    Public Property ProjectTimeStart() As String
        Get
            Return _projectTimeStart
        End Get
        Set(ByVal Value As String)
            _projectTimeStart = Value
        End Set
    End Property
    Private _projectTimeEnd As String
    Public Property ProjectTimeEnd() As String
        Get
            Return _projectTimeEnd
        End Get
        Set(ByVal Value As String)
            _projectTimeEnd = Value
        End Set
    End Property
    Private _projectRanking As String
    Public Property ProjectRanking() As String
        Get
            Return _projectRanking
        End Get
        Set(ByVal Value As String)
            _projectRanking = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns a new list on every call and never touches the properties of Me.
    ''' </summary>
    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String)) As List(Of Project)
        Dim list As List(Of Project) = New List(Of Project)()
        Try
            If DBHelper.doOpenConn() Then
                ' There is no filter or ORDER BY, so all rows come back in the order SQLite yields
                ' them.
                Dim sqlStr As String = "select * from ts_project_info "
                Dim command As New SQLite.SQLiteCommand(sqlStr, DBHelper.GetConn)
                Dim reader As SQLite.SQLiteDataReader = command.ExecuteReader()
                While reader.Read
                    Dim tsProject As New Project
                    tsProject.Id = reader("id").ToString
                    tsProject.ProjectName = reader("project_name").ToString
                    tsProject.ProjectSource = reader("project_source").ToString
                    tsProject.ProjectCost = reader("project_cost").ToString
                    tsProject.ProjectTimeStart = reader("project_time_start").ToString
                    tsProject.ProjectTimeEnd = reader("project_time_end").ToString
                    tsProject.ProjectRanking = reader("project_ranking").ToString
                    list.Add(tsProject)
                End While
                reader.Close()
            End If
        Catch ex As Exception
            ' Errors are alerted and swallowed, then flow continues to the emptiness check below.
            alertMsg(ex.Message, "提示")
        Finally
            DBHelper.CloseConn()
        End Try
        ' An empty list adds the message for section three. This happens when the table has no
        ' rows, when the connection did not open, or when the query failed before the first row.
        If list.Count = 0 Then
            checkInfoList.Add("三、被提名人近五年承担的主要科研项目 必须填写")
        End If
        Return list
    End Function
End Class

''' <summary>
''' Describes one proposer and loads all rows of ts_proposer_info from the local SQLite database.
''' GetBeanByWord opens the shared DBHelper connection, builds one ProposerInfo per row and closes
''' the connection in Finally. It records a required-section message in checkInfoList when no
''' proposer was read.
''' </summary>
Public Class ProposerInfo
    Private _name As String
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal Value As String)
            _name = Value
        End Set
    End Property
    Private _sex As String
    Public Property Sex() As String
        Get
            Return _sex
        End Get
        Set(ByVal Value As String)
            _sex = Value
        End Set
    End Property
    Private _ranking As String
    Public Property Ranking() As String
        Get
            Return _ranking
        End Get
        Set(ByVal Value As String)
            _ranking = Value
        End Set
    End Property
    ''' <summary>
    ''' Age is held as the stored text, not as a computed or numeric value.
    ''' </summary>
    Private _age As String
    Public Property Age() As String
        Get
            Return _age
        End Get
        Set(ByVal Value As String)
            _age = Value
        End Set
    End Property
 
    Private _title As String
    Public Property Title() As String
        Get
            Return _title
        End Get
        Set(ByVal Value As String)
            _title = Value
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
    Private _mobilephone As String
    Public Property Mobilephone() As String
        Get
            Return _mobilephone
        End Get
        Set(ByVal Value As String)
            _mobilephone = Value
        End Set
    End Property

    ''' <summary>
    ''' Fills a new list in the order rows arrive, since the query has no ORDER BY and Ranking is
    ''' only copied, not used for sorting.
    ''' </summary>
    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String)) As List(Of ProposerInfo)
        Dim list As List(Of ProposerInfo) = New List(Of ProposerInfo)()
        Try
            If DBHelper.doOpenConn() Then
                Dim sqlStr As String = "select * from ts_proposer_info "
                Dim command As New SQLite.SQLiteCommand(sqlStr, DBHelper.GetConn)
                Dim reader As SQLite.SQLiteDataReader = command.ExecuteReader()
                While reader.Read
                    Dim tsProposerInfo As New ProposerInfo
                    tsProposerInfo.Ranking = reader("ranking").ToString
                    tsProposerInfo.Name = reader("name").ToString
                    tsProposerInfo.Age = reader("age").ToString

                    tsProposerInfo.Sex = reader("sex").ToString
                    tsProposerInfo.Title = reader("title").ToString
                    tsProposerInfo.WorkUnit = reader("work_unit").ToString
                    tsProposerInfo.Mobilephone = reader("mobilephone").ToString

                    list.Add(tsProposerInfo)
                End While

                reader.Close()
            End If
        Catch ex As Exception
            ' Failures are alerted and swallowed, and any proposers read so far are kept.
            alertMsg(ex.Message, "提示")
        Finally
            DBHelper.CloseConn()
        End Try
        ' Zero proposers, including after a failed open or query, adds the proposer-section
        ' message. The list is returned either way.
        If list.Count = 0 Then
            checkInfoList.Add("八二、提名人情况 必须填写")
        End If
        Return list
    End Function
End Class

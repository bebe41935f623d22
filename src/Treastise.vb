''' <summary>
''' Describes one paper or monograph of the nominee and loads every row of ts_treatise_info from the
''' local SQLite database. GetBeanByWord opens the shared DBHelper connection and reads the rows
''' inside Using blocks, so the command and reader are disposed even on error. It builds one
''' Treastise per row, closes the connection in Finally, and adds a required-section message to
''' checkInfoList when nothing was read.
''' </summary>
Public Class Treastise

    Private _id As String
    Public Property Id() As String
        Get
            Return _id
        End Get
        Set(ByVal Value As String)
            _id = Value
        End Set
    End Property
    Private _treatiseAuthor As String
    Public Property TreatiseAuthor() As String
        Get
            Return _treatiseAuthor
        End Get
        Set(ByVal Value As String)
            _treatiseAuthor = Value
        End Set
    End Property
    ''' <summary>
    ''' Impact factor and the citation totals below are kept as column text, so any formatting in
    ''' the database passes through unchanged.
    ''' </summary>
    Private _treatiseImpactfactor As String
    Public Property TreatiseImpactfactor() As String
        Get
            Return _treatiseImpactfactor
        End Get
        Set(ByVal Value As String)
            _treatiseImpactfactor = Value
        End Set
    End Property
    Private _treatiseYearsRollnumber As String
    Public Property TreatiseYearsRollnumber() As String
        Get
            Return _treatiseYearsRollnumber
        End Get
        Set(ByVal Value As String)
            _treatiseYearsRollnumber = Value
        End Set
    End Property
    Private _treatisePublishTime As String
    Public Property TreatisePublishTime() As String
        Get
            Return _treatisePublishTime
        End Get
        Set(ByVal Value As String)
            _treatisePublishTime = Value
        End Set
    End Property
    Private _treatiseSciQuotetotal As String
    Public Property TreatiseSciQuotetotal() As String
        Get
            Return _treatiseSciQuotetotal
        End Get
        Set(ByVal Value As String)
            _treatiseSciQuotetotal = Value
        End Set
    End Property
    Private _treatiseQuotetotal As String
    Public Property TreatiseQuotetotal() As String
        Get
            Return _treatiseQuotetotal
        End Get
        Set(ByVal Value As String)
            _treatiseQuotetotal = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns a new list on each call, and the instance it is called on is not filled.
    ''' </summary>
    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String)) As List(Of Treastise)
        Dim list As List(Of Treastise) = New List(Of Treastise)()
        Try
            If DBHelper.doOpenConn() Then
                Dim sqlStr As String = "select * from ts_treatise_info "
                Using command As New SQLite.SQLiteCommand(sqlStr, DBHelper.GetConn)
                Using reader As SQLite.SQLiteDataReader = command.ExecuteReader()
                While reader.Read
                    Dim tsTreatise As New Treastise
                    tsTreatise.Id = reader("id").ToString
                    tsTreatise.TreatiseAuthor = reader("treatise_author").ToString
                    tsTreatise.TreatiseImpactfactor = reader("treatise_impactfactor").ToString
                    tsTreatise.TreatiseYearsRollnumber = reader("treatise_years_rollnumber").ToString
                    tsTreatise.TreatisePublishTime = reader("treatise_publish_time").ToString
                    tsTreatise.TreatiseSciQuotetotal = reader("treatise_sci_quotetotal").ToString
                    tsTreatise.TreatiseQuotetotal = reader("treatise_quotetotal").ToString
                    list.Add(tsTreatise)
                End While
                ' The Using block still disposes the reader after this explicit Close, so either
                ' one alone would release it.
                reader.Close()
                End Using
                End Using
            End If
        Catch ex As Exception
            ' Errors are alerted and swallowed, and rows read before the failure remain in the
            ' list.
            alertMsg(ex.Message, "提示")
        Finally
            DBHelper.CloseConn()
        End Try
        ' An empty list adds the message for section five. This happens with an empty table, an
        ' unopened connection or an early failure, and the list is returned regardless.
        If list.Count = 0 Then
            checkInfoList.Add("五、被提名人论文或专著情况 必须填写")
        End If
        Return list
    End Function
End Class

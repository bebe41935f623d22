' Loads teaching-achievement rows whose type column equals the requested document type from the
' SQLite table tt_teach_results. GetBeanByWord opens the shared DBHelper connection, runs a
' parameterised query, copies each row into a new TeachResults and closes the connection
' afterwards.
Imports System.Data.SQLite

Public Class TeachResults

    Public Property Id As String

    ''' <summary>
    '''     教学成果名称
    ''' </summary>
    Public Property TeachResultsName As String

    ''' <summary>
    '''     '获奖日期
    ''' </summary>
    Public Property AwardDate As String

    ''' <summary>
    '''     '获奖级别
    ''' </summary>
    Public Property AwardLevel As String

    ''' <summary>
    '''     获奖名称
    ''' </summary>
    Public Property AwardName As String

    ''' <summary>
    '''     获奖单位
    ''' </summary>
    Public Property AwardUnit As String


    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String), docType As String) As List(Of TeachResults)
        Dim beanList = New List(Of TeachResults)()
        Try
            ' If the connection cannot be opened, no query runs and an empty list is returned.
            If DBHelper.doOpenConn() Then
                Dim sql = "select * from tt_teach_results WHERE type=@docType "

                Dim cmd = New SQLiteCommand(sql, DBHelper.GetConn())
                cmd.Parameters.Add(New SQLiteParameter("@docType", docType))
                Dim reader = cmd.ExecuteReader()
                While reader.Read()
                    Dim bean = New TeachResults()
                    ' ToString turns database NULLs into empty strings, so no property is left as
                    ' Nothing.
                    bean.Id = reader("id").ToString()
                    bean.TeachResultsName = reader("teach_results_name").ToString()
                    bean.AwardDate = reader("award_date").ToString()
                    bean.AwardLevel = reader("award_level").ToString()
                    bean.AwardName = reader("award_name").ToString()
                    bean.AwardUnit = reader("award_unit").ToString()

                    beanList.Add(bean)
                End While
                reader.Close()
            End If
        Catch ex As Exception
            ' Errors are shown to the user, not rethrown, and any rows read before the failure
            ' stay in the returned list.
            alertMsg(ex.Message, "提示")
        Finally
            DBHelper.CloseConn()
        End Try

        Return beanList
    End Function
End Class

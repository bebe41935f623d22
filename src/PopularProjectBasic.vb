' Gathers the basic data of a popularization project. Two completer fields come from Word
' bookmarks, and the rest come from a query on hp_pop_progress in the local SQLite database, with
' subject and review-group names resolved through the CODE table. After the connection is closed,
' GetBeanByWord checks the recommendation number against the recommending unit and the docType
' argument, and it requires a Chinese project name, appending each problem to checkInfoList. The
' regular-expression import serves the recommendation-number check.
Imports System.Text.RegularExpressions

''' <summary>
''' Adds publication figures to the inherited project fields. All are strings exactly as read, with
''' no numeric parsing.
''' </summary>
Public Class PopularProjectBasic
    Inherits ProjectBasicInfo

    Public Property DistributionUnit As String '发行单位
    Public Property Revision As String '版次
    Public Property CumulativeAmount As String '累计发行量
    Public Property WordCount As String '字数
    Public Property CumulativeImpression As String '累计印数
    Public Property IssueVolume As String '发行册数

    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String), ByVal docType As String) As PopularProjectBasic
        Dim bean As PopularProjectBasic = New PopularProjectBasic
        bean.FirstCompleteHuman = DocUtilsModule.GetBookmarkContent("主要完成人")
        bean.FirstCompleteUnit = DocUtilsModule.GetBookmarkContent("主要完成单位")

        Try
            If DBHelper.doOpenConn() Then
                Dim sqlStr As String = "select *, (SELECT c.NAME FROM CODE c WHERE c.CODE = subject_code1 AND c.TAG='subject') AS subject1, (SELECT c.NAME FROM CODE c WHERE c.CODE = subject_code2 AND c.TAG='subject') AS subject2, (SELECT c.NAME FROM CODE c WHERE c.CODE = review_group_code AND c.TAG = 'reviewGroup') AS review_group from  hp_pop_progress"
                Using command As New SQLite.SQLiteCommand(sqlStr, DBHelper.GetConn)
                Using reader As SQLite.SQLiteDataReader = command.ExecuteReader()
                ' All rows write into one bean, so the last row wins. Using disposes the reader
                ' and command even when a read throws.
                While reader.Read
                    bean.ChName = reader("chinese_name").ToString
                    bean.EnName = reader("english_name").ToString
                    bean.SubHeading = reader("sub_heading").ToString
                    bean.RecommendNo = reader("rec_no").ToString
                    bean.ResultsNo = reader("results_no").ToString
                    bean.RecommendUnit = reader("rec_unit_code").ToString
                    bean.AwardCls = reader("awardCls_code").ToString
                    bean.ReviewGroup = reader("review_group").ToString
                    bean.ReviewGroupCode = reader("review_group_code").ToString
                    bean.DistributionUnit = reader("distribution_unit").ToString
                    bean.Revision = reader("revision").ToString
                    bean.CumulativeAmount = reader("cumulative_amount").ToString
                    bean.WordCount = reader("word_count").ToString
                    bean.CumulativeImpression = reader("cumulative_impression").ToString
                    bean.IssueVolume = reader("issue_volume").ToString
                    bean.SubjectCode1 = reader("subject_code1").ToString
                    bean.SubjectName1 = reader("subject1").ToString
                    bean.SubjectCode2 = reader("subject_code2").ToString
                    bean.SubjectName2 = reader("subject2").ToString
                    bean.Industry = reader("industry_code").ToString
                    bean.TechnicalField = reader("technical_field").ToString
                    bean.Source = reader("source_code").ToString
                    bean.PlanAndFundName = reader("plan_and_fund_name").ToString
                    bean.StartTime = reader("start_time").ToString
                    bean.Complete = reader("complete").ToString
                End While
                End Using
                End Using

            End If
        Catch ex As Exception
            alertMsg(ex.Message, "提示")
        Finally
            DBHelper.CloseConn()
        End Try

        ' The number is only checked when a recommending unit was read. In that case an empty
        ' RecommendNo fails the pattern and yields the format message.
        If Not IsEmpty(bean.RecommendUnit) Then
            Dim recno As String = bean.RecommendNo
            ' The pattern is four digits, a hyphen, one character from 0-9 or A-C, then two
            ' digits. For example, "1234-A05" matches, giving unit part "1234" (characters 0-3)
            ' and award part "A" (character 5), while "1234-D05" fails and adds the format
            ' message.
            Dim re1 As Regex = New Regex("^(([0-9]{4})-(([0-9]|[A-C]){1}([0-9]{2})))$")
            Dim m1 As Match = re1.Match(recno)
            If m1.Success Then
                Dim recunit = bean.RecommendUnit.Substring(0, 4)
                Dim recnodn = recno.Substring(0, 4)
                Dim recnoawd = recno.Substring(5, 1)
                ' For example, a RecommendUnit of "12345" gives "1234", which agrees with the
                ' number above; a unit starting "5678" would add the school-code message.
                If Not recnodn.Equals(recunit) Then
                    checkInfoList.Add("推荐号的学校代码不正确，请重新检查")
                End If
                If Not recnoawd.Equals(docType) Then
                    checkInfoList.Add("推荐号的奖种代码不正确，请重新检查")
                End If
            Else
                checkInfoList.Add("推荐号的格式不正确，请重新检查")
            End If
        End If

        If IsEmpty(bean.ChName) Then
            checkInfoList.Add("一、项目名称 必须填写")
            Return bean
        Else
            Return bean
        End If
    End Function
End Class

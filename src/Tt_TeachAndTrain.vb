''' <summary>
''' Gathers the teaching-and-training section for one document type by calling four loaders in
''' order: lessons, guided students, textbooks and teaching results. It fills this instance's
''' properties and returns Me. If any loader throws, the later properties keep their previous
''' values, and the connection is closed once more at the end.
''' </summary>
Public Class Tt_TeachAndTrain
    Public Property LessonList As List(Of LessonsInfo)


    Public Property GuidStudentBean As GuideStudentsInfo

    Public Property TextBookList As List(Of TextBookInfo)

    Public Property TeachResultsList As List(Of TeachResults)

    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String), docType As String) As Tt_TeachAndTrain
        Try
            LessonList = New LessonsInfo().GetBeanByWord(checkInfoList, docType)
            GuidStudentBean = New GuideStudentsInfo().GetBeanByWord(checkInfoList, docType)
            TextBookList = New TextBookInfo().GetBeanByWord(checkInfoList, docType)
            TeachResultsList = New TeachResults().GetBeanByWord(checkInfoList, docType)
        Catch ex As Exception
            UtilsModule.alertMsg(ex.Message, "提示")
        Finally
            Call DBHelper.CloseConn
        End Try
        Return Me
    End Function

End Class

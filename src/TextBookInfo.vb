' Reads textbook records from the SQLite table tt_text_book_info, keeping only rows whose type
' column matches docType. Each row becomes one TextBookInfo with every column copied as text, and
' the shared DBHelper connection is closed in Finally.
Imports System.Data.SQLite

Public Class TextBookInfo
    Public Property Id As String

    ''' <summary>
    '''     教材名称
    ''' </summary>
    Public Property TextBookName As String

    ''' <summary>
    '''     主编or参编
    ''' </summary>
    Public Property IsEditor As String

    Public Property IsNationalTextBook As String

    ''' <summary>
    '''     出版社
    ''' </summary>
    Public Property Publisher As String

    ''' <summary>
    '''     ' 出版年月
    ''' </summary>
    Public Property PublishDate As String


    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String), docType As String) As List(Of TextBookInfo)
        Dim beanList = New List(Of TextBookInfo)()
        Try
            ' When doOpenConn fails, the loop is skipped and the caller receives an empty list
            ' instead of an error.
            If DBHelper.doOpenConn() Then
                Dim sql = "select * from tt_text_book_info WHERE type=@docType"

                Dim cmd = New SQLiteCommand(sql, DBHelper.GetConn())
                cmd.Parameters.Add(New SQLiteParameter("@docType", docType))
                Dim reader = cmd.ExecuteReader()
                While reader.Read()
                    Dim bean = New TextBookInfo()
                    bean.Id = reader("id").ToString()
                    bean.TextBookName = reader("text_book_name").ToString()
                    ' The editor and national-textbook flags are kept as raw text, so callers must
                    ' compare the stored strings themselves.
                    bean.IsEditor = reader("isEditor").ToString()
                    bean.IsNationalTextBook = reader("isNational_text_book").ToString()
                    bean.Publisher = reader("publisher").ToString()
                    bean.PublishDate = reader("publish_date").ToString()

                    beanList.Add(bean)
                End While
                reader.Close()
            End If
        Catch ex As Exception
            ' A failure part way through shows a message and returns only the rows collected so
            ' far.
            alertMsg(ex.Message, "提示")
        Finally
            DBHelper.CloseConn()
        End Try

        Return beanList
    End Function
End Class

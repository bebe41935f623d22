''' <summary>
''' Carries the nominee's personal and contact details as plain strings and loads them from the
''' ts_nominee_info table in the local SQLite database. GetBeanByWord opens the shared DBHelper
''' connection and runs one query that also resolves the subject and review-group codes to display
''' names through the CODE table. It copies the columns into a new Nominee and closes the connection
''' in Finally. It then checks that a name was obtained and, if not, appends a required-field
''' message to the caller's checkInfoList, which collects problems across several loaders.
''' </summary>
Public Class Nominee
    Private _name As String
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property
    Private _sex As String
    Public Property Sex() As String
        Get
            Return _sex
        End Get
        Set(ByVal value As String)
            _sex = value
        End Set
    End Property
    Private _birthday As String
    Public Property Birthday() As String
        Get
            Return _birthday
        End Get
        Set(ByVal value As String)
            _birthday = value
        End Set
    End Property
    Private _awardSchool As String
    Public Property AwardSchool() As String
        Get
            Return _awardSchool
        End Get
        Set(ByVal value As String)
            _awardSchool = value
        End Set
    End Property
    Private _profession As String
    Public Property Profession() As String
        Get
            Return _profession
        End Get
        Set(ByVal value As String)
            _profession = value
        End Set
    End Property
    Private _finalEducation As String
    Public Property FinalEducation() As String
        Get
            Return _finalEducation
        End Get
        Set(ByVal value As String)
            _finalEducation = value
        End Set
    End Property
    Private _degree As String
    Public Property Degree() As String
        Get
            Return _degree
        End Get
        Set(ByVal value As String)
            _degree = value
        End Set
    End Property
    Private _school As String
    Public Property School() As String
        Get
            Return _school
        End Get
        Set(ByVal value As String)
            _school = value
        End Set
    End Property
    Private _title As String
    Public Property Title() As String
        Get
            Return _title
        End Get
        Set(ByVal value As String)
            _title = value
        End Set
    End Property
    ''' <summary>
    ''' Stores the raw subject code from column subject1, and its readable name is kept separately
    ''' in SubjectName1.
    ''' </summary>
    Private _subject1 As String
    Public Property Subject1() As String
        Get
            Return _subject1
        End Get
        Set(ByVal value As String)
            _subject1 = value
        End Set
    End Property
    ''' <summary>
    ''' Filled from the subject_name1 alias of the query, which is the NAME of the CODE row whose
    ''' CODE equals subject1 and whose TAG is 'subject'. It is empty text when no such row exists,
    ''' because the scalar subquery yields NULL and ToString on a DBNull gives an empty string.
    ''' </summary>
    Private _subjectName1 As String
    Public Property SubjectName1() As String
        Get
            Return _subjectName1
        End Get
        Set(ByVal value As String)
            _subjectName1 = value
        End Set
    End Property
    ''' <summary>
    ''' Same pairing as Subject1: the code is held here and the looked-up name in SubjectName2.
    ''' </summary>
    Private _subject2 As String
    Public Property Subject2() As String
        Get
            Return _subject2
        End Get
        Set(ByVal value As String)
            _subject2 = value
        End Set
    End Property
    Private _subjectName2 As String
    Public Property SubjectName2() As String
        Get
            Return _subjectName2
        End Get
        Set(ByVal value As String)
            _subjectName2 = value
        End Set
    End Property
    Private _subHeading As String
    Public Property SubHeading() As String
        Get
            Return _subHeading
        End Get
        Set(ByVal value As String)
            _subHeading = value
        End Set
    End Property
    Private _address As String
    Public Property Address() As String
        Get
            Return _address
        End Get
        Set(ByVal value As String)
            _address = value
        End Set
    End Property
    Private _postCode As String
    Public Property PostCode() As String
        Get
            Return _postCode
        End Get
        Set(ByVal value As String)
            _postCode = value
        End Set
    End Property
    Private _email As String
    Public Property Email() As String
        Get
            Return _email
        End Get
        Set(ByVal value As String)
            _email = value
        End Set
    End Property
    Private _mobilePhone As String
    Public Property MobilePhone() As String
        Get
            Return _mobilePhone
        End Get
        Set(ByVal value As String)
            _mobilePhone = value
        End Set
    End Property
    Private _idCard As String
    Public Property IdCard() As String
        Get
            Return _idCard
        End Get
        Set(ByVal value As String)
            _idCard = value
        End Set
    End Property
    Private _parttimeJob As String
    Public Property ParttimeJob() As String
        Get
            Return _parttimeJob
        End Get
        Set(ByVal value As String)
            _parttimeJob = value
        End Set
    End Property

    ''' <summary>
    ''' GetBeanByWord does not read this value from the table, so it keeps whatever the caller
    ''' assigns.
    ''' </summary>
    Private _docType As String
    Public Property DocType() As String
        Get
            Return _docType
        End Get
        Set(ByVal value As String)
            _docType = value
        End Set
    End Property

    ''' <summary>
    ''' Raw review_group code. The matching name comes from the CODE rows tagged 'reviewGroup' and
    ''' lands in ReviewGroupName.
    ''' </summary>
    Private _reviewGroup As String
    Public Property ReviewGroup() As String
        Get
            Return _reviewGroup
        End Get
        Set(ByVal value As String)
            _reviewGroup = value
        End Set
    End Property

    Private _reviewGroupName As String
    Public Property ReviewGroupName() As String
        Get
            Return _reviewGroupName
        End Get
        Set(ByVal value As String)
            _reviewGroupName = value
        End Set
    End Property

    Private _recNo As String
    Public Property RecNo() As String
        Get
            Return _recNo
        End Get
        Set(ByVal value As String)
            _recNo = value
        End Set
    End Property


    ''' <summary>
    ''' Returns a new Nominee rather than filling Me. checkInfoList only has items appended, so the
    ''' caller's own list object receives the messages.
    ''' </summary>
    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String)) As Nominee
        Dim tsNominee As Nominee = New Nominee
        Try
            If DBHelper.doOpenConn() Then
                ' The select * returns every table column, and the three aliased subqueries add
                ' subject_name1, subject_name2 and review_group_name. The reader lookups below
                ' depend on these exact column and alias names.
                Dim sqlStr As String = "select *,(SELECT c.NAME FROM CODE c WHERE c.CODE = subject1 AND c.TAG = 'subject') AS subject_name1, (SELECT c.NAME FROM CODE c WHERE c.CODE = subject2 AND c.TAG = 'subject') AS subject_name2, (SELECT c.NAME FROM CODE c WHERE c.CODE = review_group AND c.TAG = 'reviewGroup') AS review_group_name from ts_nominee_info"
                Dim command As New SQLite.SQLiteCommand(sqlStr, DBHelper.GetConn)
                Dim reader As SQLite.SQLiteDataReader = command.ExecuteReader()
                ' Every row writes into the same object, so with several rows the last one's
                ' values remain, and with none all properties stay Nothing.
                While reader.Read
                    tsNominee.Name = reader("name").ToString
                    tsNominee.Sex = reader("sex").ToString
                    tsNominee.Birthday = reader("birthday").ToString
                    tsNominee.AwardSchool = reader("award_school").ToString
                    tsNominee.Profession = reader("profession").ToString
                    tsNominee.FinalEducation = reader("final_education").ToString
                    tsNominee.Degree = reader("degree").ToString
                    tsNominee.School = reader("school").ToString
                    tsNominee.Title = reader("title").ToString
                    tsNominee.Subject1 = reader("subject1").ToString
                    tsNominee.SubjectName1 = reader("subject_name1").ToString
                    tsNominee.Subject2 = reader("subject2").ToString
                    tsNominee.SubjectName2 = reader("subject_name2").ToString
                    tsNominee.SubHeading = reader("subheading").ToString
                    tsNominee.Address = reader("address").ToString
                    tsNominee.PostCode = reader("postcode").ToString
                    tsNominee.Email = reader("email").ToString
                    tsNominee.MobilePhone = reader("mobilephone").ToString
                    tsNominee.IdCard = reader("idcard").ToString
                    tsNominee.ParttimeJob = reader("parttimejob").ToString
                    tsNominee.ReviewGroup = reader("review_group").ToString
                    tsNominee.ReviewGroupName = reader("review_group_name").ToString
                    tsNominee.RecNo = reader("rec_no").ToString
                End While
                reader.Close()
            End If
        Catch ex As Exception
            ' A failure is reported through alertMsg with the exception text and then ignored, so
            ' the method still reaches the name check with whatever was copied.
            alertMsg(ex.Message, "提示")
        Finally
            ' Runs on every path, including when doOpenConn returned False, so the shared
            ' connection is released before validation.
            DBHelper.CloseConn()
        End Try
        ' The name is the one required field. If IsEmpty reports it empty, for example because no
        ' row was read or the query failed before the first row, a message for section one is
        ' added. The nominee is returned either way.
        If IsEmpty(tsNominee.Name) Then
            checkInfoList.Add("一、被提名人情况（简历） 必须填写")
        End If
        Return tsNominee
    End Function
End Class

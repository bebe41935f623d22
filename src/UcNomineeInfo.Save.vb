' Checks the nominee form and then saves it, both to SQLite and into a Word document. Check walks
' the fields in a fixed order and stops at the first one that fails. InsertToWord opens the
' DBHelper connection and, inside one transaction, replaces the single nominee row. It then fills
' bookmarks and cells of the table field and calls InsertToWordOfResume, which replaces the
' work-experience rows and fills table rows 12 to 16 on the same connection. The commit comes
' after all database and Word writes. An exception is shown to the user, and the connection is
' closed in every case.
Imports System.Data.SQLite
Imports Microsoft.Office.Interop

Partial Public Class UcNomineeInfo
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns False at the first field that fails, after showing a message and moving focus to
    ''' that field. The user therefore fixes one problem at a time, and the order of the checks
    ''' below is the order in which problems are reported.
    ''' </summary>
    Private Function Check() As Boolean
        Dim _name As String = Me.txtName.Text

        ' Each required field is tested for presence before format. An empty field gets the
        ' "cannot be empty" message and never reaches its format check.
        If IsEmpty(_name) Then
            alertMsg("姓名不能为空", "提示")
            Me.txtName.Focus()
            Return False
        End If

        Dim _sex As String = Me.txtSex.Text
        If IsEmpty(_sex) Then
            alertMsg("性别 不能为空", "提示")
            Me.txtSex.Focus()
            Return False
        End If

        Dim _birthday As String = Me.txtBirthDay.Text
        If IsEmpty(_birthday) Then
            alertMsg("出生日期 不能为空", "提示")
            Me.txtBirthDay.Focus()
            Return False
        End If

        ' IsDate follows the current culture's date parsing, so forms other than 2015-01-01 that
        ' the culture accepts also pass. The text is saved and written to Word as typed, not
        ' normalised.
        If Not IsDate(_birthday) Then
            alertMsg("出生日期 格式不正确 如：2015-01-01", "提示")
            Me.txtBirthDay.Focus()
            Return False
        End If

        Dim _awardSchool As String = Me.txtAwardSchool.Text
        If IsEmpty(_awardSchool) Then
            alertMsg("毕业学校 不能为空", "提示")
            Me.txtAwardSchool.Focus()
            Return False
        End If

        Dim _profession As String = Me.txtProfession.Text
        If IsEmpty(_profession) Then
            alertMsg("专业 不能为空", "提示")
            Me.txtProfession.Focus()
            Return False
        End If

        Dim _finalEducation As String = Me.txtFinalEducation.Text
        If IsEmpty(_finalEducation) Then
            alertMsg("最后学历 不能为空", "提示")
            Me.txtFinalEducation.Focus()
            Return False
        End If

        Dim _degree As String = Me.txtDegree.Text
        If IsEmpty(_degree) Then
            alertMsg("学位 不能为空", "提示")
            Me.txtDegree.Focus()
            Return False
        End If

        Dim _school As String = Me.txtSchool.Text
        If IsEmpty(_school) Then
            alertMsg("所在学校 不能为空", "提示")
            Me.txtSchool.Focus()
            Return False
        End If

        Dim _title As String = Me.txtTitle.Text
        If IsEmpty(_title) Then
            alertMsg("职称 不能为空", "提示")
            Me.txtTitle.Focus()
            Return False
        End If

        Dim _subject1 As String = Me.txtSubject1.Text
        If IsEmpty(_subject1) Then
            alertMsg("学科1 不能为空", "提示")
            Me.txtSubject1.Focus()
            Return False
        End If

        Dim _recNo As String = Me.txtRecNo.Text
        If IsEmpty(_recNo) Then
            alertMsg("推荐号 不能为空", "提示")
            Me.txtRecNo.Focus()
            Return False
        End If

        ' IsRecNo runs only after the empty check has passed, so it never sees an empty
        ' recommendation number.
        If Not IsRecNo(_recNo) Then
            alertMsg("推荐号 格式不正确", "提示")
            Me.txtRecNo.Focus()
            Return False
        End If

        Dim _reviewGroup As String = Me.txtReviewGroup.Text
        If IsEmpty(_reviewGroup) Then
            alertMsg("学科评审组 不能为空", "提示")
            Me.txtReviewGroup.Focus()
            Return False
        End If

        Dim _subHeading As String = Me.txtSubHeading.Text
        If IsEmpty(_subHeading) Then
            alertMsg("主题词 不能为空", "提示")
            Me.txtSubHeading.Focus()
            Return False
        End If


        Dim _address As String = Me.txtAddress.Text
        If IsEmpty(_address) Then
            alertMsg("通讯地址 不能为空", "提示")
            Me.txtAddress.Focus()
            Return False
        End If

        Dim _email As String = Me.txtEmail.Text
        If IsEmpty(_email) Then
            alertMsg("电子邮箱 不能为空", "提示")
            Me.txtEmail.Focus()
            Return False
        End If

        ' Email and mobile phone follow the same empty-then-format order, with the format judged
        ' by IsEmail and IsMobile.
        If Not IsEmail(_email) Then
            alertMsg("邮箱 格式不正确", "提示")
            Me.txtEmail.Focus()
            Return False
        End If

        Dim _mobilePhone As String = Me.txtMobilePhone.Text
        If IsEmpty(_mobilePhone) Then
            alertMsg("手机号 不能为空", "提示")
            Me.txtMobilePhone.Focus()
            Return False
        End If

        If Not IsMobile(_mobilePhone) Then
            alertMsg("手机号 格式不正确", "提示")
            Me.txtMobilePhone.Focus()
            Return False
        End If

        Dim _idCard As String = Me.txtIdCard.Text
        If IsEmpty(_idCard) Then
            alertMsg("身份证 不能为空", "提示")
            Me.txtIdCard.Focus()
            Return False
        End If


        ' IDCardValidate returns an error message rather than a Boolean. An empty result means the
        ' number passed, and any other text is shown to the user as it stands.
        Dim _str As String = IDCardValidate(_idCard)
        If Not IsEmpty(_str) Then
            alertMsg(_str, "提示")
            Me.txtIdCard.Focus()
            Return False
        End If

        ' The five work-experience entries are optional. For each entry the order is: start
        ' format, end format, start not after end, then both dates or neither. A malformed date is
        ' therefore reported before a missing partner date.
        Dim _workStarted1 As String = Me.txtWorkStarted1.Text
        Dim _workEnding1 As String = Me.txtWorkEnding1.Text
        If Not IsEmpty(_workStarted1) Then
            If Not IsDate(_workStarted1) Then
                MsgBox("工作经历一 开始时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkStarted1.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(_workEnding1) Then
            ' Entry one also accepts the literal 至今 as its end, so an ongoing job passes even
            ' though that text is not a date.
            If Not IsDate(_workEnding1) And Me.txtWorkEnding1.Text <> "至今" Then
                MsgBox("工作经历一 结束时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkEnding1.Focus()
                Return False
            End If
        End If

        '比较日期
        If Not IsEmpty(Me.txtWorkStarted1.Text) And Not IsEmpty(Me.txtWorkEnding1.Text) _
            And Me.txtWorkEnding1.Text <> "至今" Then
            ' Date.Parse uses the same culture as the IsDate checks above, so text that passed
            ' those checks parses here. The 至今 case is excluded by the condition and never reaches
            ' Parse.
            Dim _workStarted1Date As Date = Date.Parse(Me.txtWorkStarted1.Text)
            Dim _workEnding1Date As Date = Date.Parse(Me.txtWorkEnding1.Text)

            ' Compare is positive only when the start is later than the end; equal dates are
            ' allowed. Example: start 2014-05-01 and end 2014-01-01 give 1 and the entry is
            ' rejected, while 2014-01-01 to 2014-01-01 gives 0 and passes.
            Dim _compareDateA = Date.Compare(_workStarted1Date, _workEnding1Date)
            If _compareDateA > 0 Then
                MsgBox("工作经历一 开始时间大于结束时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkStarted1.Focus()
                Return False
            End If
        End If

        ' A start without an end is rejected, and the next check rejects an end without a start,
        ' so each filled period carries both dates.
        If Not IsEmpty(Me.txtWorkStarted1.Text) And IsEmpty(Me.txtWorkEnding1.Text) Then
            MsgBox("工作经历一 结束时间未填写", MsgBoxStyle.OkOnly, "提示")
            Me.txtWorkEnding1.Focus()
            Return False
        End If

        If IsEmpty(Me.txtWorkStarted1.Text) And Not IsEmpty(Me.txtWorkEnding1.Text) Then
            MsgBox("工作经历一 开始时间未填写", MsgBoxStyle.OkOnly, "提示")
            Me.txtWorkStarted1.Focus()
            Return False
        End If


        ' Entries two to five run the same sequence of checks, each against its own pair of text
        ' boxes and naming its own entry in the messages.
        Dim _workStarted2 As String = Me.txtWorkStarted2.Text
        Dim _workEnding2 As String = Me.txtWorkEnding2.Text
        If Not IsEmpty(_workStarted2) Then
            If Not IsDate(_workStarted2) Then
                MsgBox("工作经历二 开始时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkStarted2.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(_workEnding2) Then
            If Not IsDate(_workEnding2) Then
                MsgBox("工作经历二 结束时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkEnding2.Focus()
                Return False
            Else
                If _workEnding2 = "至今" Then
                    Return True
                End If
            End If
        End If

        '比较日期
        If Not IsEmpty(Me.txtWorkStarted2.Text) And Not IsEmpty(Me.txtWorkEnding2.Text) _
            And Me.txtWorkEnding2.Text <> "至今" Then
            ' As with entry one, parsing is reached only when both texts are non-empty and the end
            ' is not 至今.
            Dim _workStarted2Date As Date = Date.Parse(Me.txtWorkStarted2.Text)
            Dim _workEnding2Date As Date = Date.Parse(Me.txtWorkEnding2.Text)

            Dim _compareDateB = Date.Compare(_workStarted2Date, _workEnding2Date)
            If _compareDateB > 0 Then
                MsgBox("工作经历二 开始时间大于结束时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkStarted2.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(Me.txtWorkStarted2.Text) And IsEmpty(Me.txtWorkEnding2.Text) Then
            MsgBox("工作经历二 结束时间未填写", MsgBoxStyle.OkOnly, "提示")
            Me.txtWorkEnding2.Focus()
            Return False
        End If

        If IsEmpty(Me.txtWorkStarted2.Text) And Not IsEmpty(Me.txtWorkEnding2.Text) Then
            MsgBox("工作经历二 开始时间未填写", MsgBoxStyle.OkOnly, "提示")
            Me.txtWorkStarted2.Focus()
            Return False
        End If


        Dim _workStarted3 As String = Me.txtWorkStarted3.Text
        Dim _workEnding3 As String = Me.txtWorkEnding3.Text
        If Not IsEmpty(_workStarted3) Then
            If Not IsDate(_workStarted3) Then
                MsgBox("工作经历三 开始时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkStarted3.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(_workEnding3) Then
            If Not IsDate(_workEnding3) Then
                MsgBox("工作经历三 结束时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkEnding3.Focus()
                Return False
            Else
                If _workEnding3 = "至今" Then
                    Return True
                End If
            End If
        End If

        '比较日期
        If Not IsEmpty(Me.txtWorkStarted3.Text) And Not IsEmpty(Me.txtWorkEnding3.Text) _
            And Me.txtWorkEnding3.Text <> "至今" Then
            Dim _workStarted3Date As Date = Date.Parse(Me.txtWorkStarted3.Text)
            Dim _workEnding3Date As Date = Date.Parse(Me.txtWorkEnding3.Text)

            Dim _compareDateC = Date.Compare(_workStarted3Date, _workEnding3Date)
            If _compareDateC > 0 Then
                MsgBox("工作经历三 开始时间大于结束时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkStarted3.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(Me.txtWorkStarted3.Text) And IsEmpty(Me.txtWorkEnding3.Text) Then
            MsgBox("工作经历三 结束时间未填写", MsgBoxStyle.OkOnly, "提示")
            Me.txtWorkEnding3.Focus()
            Return False
        End If

        If IsEmpty(Me.txtWorkStarted3.Text) And Not IsEmpty(Me.txtWorkEnding3.Text) Then
            MsgBox("工作经历三 开始时间未填写", MsgBoxStyle.OkOnly, "提示")
            Me.txtWorkStarted3.Focus()
            Return False
        End If


        Dim _workStarted4 As String = Me.txtWorkStarted4.Text
        Dim _workEnding4 As String = Me.txtWorkEnding4.Text
        If Not IsEmpty(_workStarted4) Then
            If Not IsDate(_workStarted4) Then
                MsgBox("工作经历四 开始时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkStarted4.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(_workEnding4) Then
            If Not IsDate(_workEnding4) Then
                MsgBox("工作经历四 结束时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkEnding4.Focus()
                Return False
            Else
                If _workEnding4 = "至今" Then
                    Return True
                End If
            End If
        End If

        '比较日期
        If Not IsEmpty(Me.txtWorkStarted4.Text) And Not IsEmpty(Me.txtWorkEnding4.Text) _
            And Me.txtWorkEnding4.Text <> "至今" Then
            Dim _workStarted4Date As Date = Date.Parse(Me.txtWorkStarted4.Text)
            Dim _workEnding4Date As Date = Date.Parse(Me.txtWorkEnding4.Text)

            Dim _compareDateE = Date.Compare(_workStarted4Date, _workEnding4Date)
            If _compareDateE > 0 Then
                MsgBox("工作经历四 开始时间大于结束时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkStarted4.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(Me.txtWorkStarted4.Text) And IsEmpty(Me.txtWorkEnding4.Text) Then
            MsgBox("工作经历四 结束时间未填写", MsgBoxStyle.OkOnly, "提示")
            Me.txtWorkEnding4.Focus()
            Return False
        End If

        If IsEmpty(Me.txtWorkStarted4.Text) And Not IsEmpty(Me.txtWorkEnding4.Text) Then
            MsgBox("工作经历四 开始时间未填写", MsgBoxStyle.OkOnly, "提示")
            Me.txtWorkStarted4.Focus()
            Return False
        End If


        Dim _workStarted5 As String = Me.txtWorkStarted5.Text
        Dim _workEnding5 As String = Me.txtWorkEnding5.Text
        If Not IsEmpty(_workStarted5) Then
            If Not IsDate(_workStarted5) Then
                MsgBox("工作经历五 开始时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkStarted5.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(_workEnding5) Then
            If Not IsDate(_workEnding5) Then
                MsgBox("工作经历五 结束时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkEnding5.Focus()
                Return False
            Else
                If _workEnding5 = "至今" Then
                    Return True
                End If
            End If
        End If

        '比较日期
        If Not IsEmpty(Me.txtWorkStarted5.Text) And Not IsEmpty(Me.txtWorkEnding5.Text) _
            And Me.txtWorkEnding5.Text <> "至今" Then
            Dim _workStarted5Date As Date = Date.Parse(Me.txtWorkStarted5.Text)
            Dim _workEnding5Date As Date = Date.Parse(Me.txtWorkEnding5.Text)

            Dim _compareDateE = Date.Compare(_workStarted5Date, _workEnding5Date)
            If _compareDateE > 0 Then
                MsgBox("工作经历五 开始时间大于结束时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                Me.txtWorkStarted5.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(Me.txtWorkStarted5.Text) And IsEmpty(Me.txtWorkEnding5.Text) Then
            MsgBox("工作经历五 结束时间未填写", MsgBoxStyle.OkOnly, "提示")
            Me.txtWorkEnding5.Focus()
            Return False
        End If

        If IsEmpty(Me.txtWorkStarted5.Text) And Not IsEmpty(Me.txtWorkEnding5.Text) Then
            MsgBox("工作经历五 开始时间未填写", MsgBoxStyle.OkOnly, "提示")
            Me.txtWorkStarted5.Focus()
            Return False
        End If

        ' Reached once every required field and each filled work entry has passed its checks.
        Return True
    End Function

    ''' <summary>
    ''' Saves the form in one transaction and writes the same values into the Word document. The
    ''' Word writes sit between the inserts and the commit, so a Word failure also rolls back the
    ''' database changes. Word cells already written before the failure stay as they are.
    ''' </summary>
    Private Sub InsertToWord()
        Dim _tran As SQLiteTransaction = Nothing
        Try
            ' When doOpenConn reports failure, nothing is saved or written and no message is shown
            ' here. The Finally block still calls CloseConn.
            If DBHelper.doOpenConn Then

                ' _tran stays Nothing until this call succeeds, which is why the Finally block
                ' tests it before Dispose.
                _tran = DBHelper.GetConn().BeginTransaction()

                Dim _delCmd As SQLiteCommand

                Dim _insertCmd As SQLiteCommand

                '删除原数据
                Dim _deleteSql1 = "DELETE FROM ts_nominee_info"

                ' All existing rows are removed before the insert, so ts_nominee_info holds one
                ' row at most. If a later statement throws, the transaction is rolled back.
                _delCmd = New SQLiteCommand(_deleteSql1, DBHelper.GetConn())
                _delCmd.ExecuteNonQuery()

                '插入数据
                Dim _insertSql = "INSERT INTO ts_nominee_info(name,sex,birthday," & _
                    "award_school,profession,final_education,degree,school," & _
                    "title,subject1,subject2,subheading,address," & _
                    "postcode,email,mobilephone,idcard,parttimejob, review_group, rec_no) " & _
                    "VALUES (@name,@sex,@birthday," & _
                    "@award_school,@profession,@final_education,@degree,@school," & _
                    "@title,@subject1,@subject2,@subheading,@address," & _
                    "@postcode,@email,@mobilephone,@idcard,@parttimejob, @review_group, @rec_no)"

                ' Named parameters bind the form text as values, so quotes or other characters in
                ' the fields do not change the SQL statement.
                _insertCmd = New SQLiteCommand(_insertSql, DBHelper.GetConn())

                _insertCmd.Parameters.Add(New SQLiteParameter("@name", Me.txtName.Text))
                ' Several columns (sex, final_education, degree, school, title, subject1,
                ' subject2, review_group) take their values from lbl controls, not from the
                ' matching txt boxes. The Word table below uses the txt boxes for the same items,
                ' so changing one source does not change the other.
                _insertCmd.Parameters.Add(New SQLiteParameter("@sex", Me.lblSex.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@birthday", Me.txtBirthDay.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@award_school", Me.txtAwardSchool.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@profession", Me.txtProfession.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@final_education", Me.lblFinalEducation.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@degree", Me.lblDegree.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@school", Me.lblSchool.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@title", Me.lblTitle.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@subject1", Me.lblSubject1.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@subject2", Me.lblSubject2.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@subheading", Me.txtSubHeading.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@address", Me.txtAddress.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@postcode", Me.txtPostalCode.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@email", Me.txtEmail.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@mobilephone", Me.txtMobilePhone.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@idcard", Me.txtIdCard.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@parttimejob", Me.txtParttimeJob.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@review_group", Me.lblReviewGroup.Text))
                _insertCmd.Parameters.Add(New SQLiteParameter("@rec_no", Me.txtRecNo.Text))

                _insertCmd.ExecuteNonQuery()

                ' Each call passes a bookmark name and the text for it. The unit, discipline name
                ' and review-group name come from text boxes, while the discipline and
                ' review-group codes come from labels.
                InputDocByBookmark("被提名人", Me.txtName.Text)
                InputDocByBookmark("被提名人单位", Me.txtSchool.Text)
                InputDocByBookmark("学科代码", Me.lblSubject1.Text)
                InputDocByBookmark("学科名称", Me.txtSubject1.Text)
                InputDocByBookmark("学科评审组代码", Me.lblReviewGroup.Text)
                InputDocByBookmark("学科评审组名称", Me.txtReviewGroup.Text)


                ' Cells are addressed by fixed row and column numbers, so the Word template's
                ' layout must match them. Rows 1 to 10 and row 17 hold personal data here, and
                ' rows 12 to 16 are left to InsertToWordOfResume.
                table.Cell(1, 2).Range.Text = Me.txtName.Text
                table.Cell(1, 4).Range.Text = Me.txtSex.Text
                table.Cell(1, 6).Range.Text = Me.txtBirthDay.Text
                table.Cell(2, 2).Range.Text = Me.txtAwardSchool.Text
                table.Cell(2, 4).Range.Text = Me.txtProfession.Text
                table.Cell(3, 2).Range.Text = Me.txtFinalEducation.Text
                table.Cell(3, 4).Range.Text = Me.txtDegree.Text
                table.Cell(4, 2).Range.Text = Me.txtSchool.Text
                table.Cell(4, 4).Range.Text = Me.txtTitle.Text
                ' Subject rows put the subject name in column 3 and the code from the label in
                ' column 5.
                table.Cell(5, 3).Range.Text = Me.txtSubject1.Text
                table.Cell(5, 5).Range.Text = Me.lblSubject1.Text
                table.Cell(6, 3).Range.Text = Me.txtSubject2.Text
                table.Cell(6, 5).Range.Text = Me.lblSubject2.Text
                table.Cell(7, 3).Range.Text = Me.txtSubHeading.Text
                table.Cell(8, 2).Range.Text = Me.txtAddress.Text
                table.Cell(8, 4).Range.Text = Me.txtPostalCode.Text
                table.Cell(9, 2).Range.Text = Me.txtEmail.Text
                table.Cell(9, 4).Range.Text = Me.txtMobilePhone.Text
                table.Cell(10, 2).Range.Text = Me.txtIdCard.Text
                table.Cell(17, 2).Range.Text = Me.txtParttimeJob.Text

                ' Runs on the same open connection, so its delete and inserts commit or roll back
                ' together with the nominee row.
                InsertToWordOfResume()

                ' Commit is the last step. An exception anywhere above skips it and goes to the
                ' Catch, leaving the transaction uncommitted.
                _tran.Commit()

            End If
        Catch ex As Exception
            ' The message is shown and the exception is not rethrown, so a caller cannot tell from
            ' this method whether the save succeeded.
            alertMsg(ex.Message, "提示")
        Finally
            ' Disposing a transaction that was not committed rolls it back. CloseConn runs whether
            ' the open, insert or Word steps succeeded or not.
            If _tran IsNot Nothing Then _tran.Dispose()
            DBHelper.CloseConn()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the work-experience rows and fills rows 12 to 16 of the Word table. It opens no
    ''' connection or transaction of its own and relies on InsertToWord having the DBHelper
    ''' connection open and a transaction started.
    ''' </summary>
    Private Sub InsertToWordOfResume()
        Dim _delCmd As SQLiteCommand
        ' All existing rows are deleted first, so after a successful run the table holds only the
        ' rows inserted by the loop below.
        Dim _deleteSql = "DELETE FROM 'ts_nominee_resume'"
        _delCmd = New SQLiteCommand(_deleteSql, DBHelper.GetConn())
        _delCmd.ExecuteNonQuery()

        Dim _insertSql = "INSERT INTO 'ts_nominee_resume'(id, work_time_start, work_time_end, work_space, work_unit, work_title)" & _
                " VALUES (@id, @work_time_start, @work_time_end, @work_space, @work_unit, @work_title)"


        ' All five entries are inserted whether filled or not, with ids 1 to 5 matching the form's
        ' entry numbers.
        For i As Integer = 1 To 5
            Dim _insertCmd As SQLiteCommand
            Dim _workStarted As String = getTxtWorkStarted(i)
            Dim _workEnding As String = getTxtWorkEnding(i)
            Dim _workPlace As String = getTxtWorkPlace(i)
            Dim _workUnit As String = getTxtWorkUnit(i)
            ' The database column work_title takes the label value from getLblWorkTitle. The Word
            ' cell takes the name from getTxtWorkTitleName instead.
            Dim _workTitle As String = getLblWorkTitle(i)
            Dim _workTitleName As String = getTxtWorkTitleName(i)

            ' A new command is built for each entry so that each one starts with a fresh parameter
            ' collection.
            _insertCmd = New SQLiteCommand(_insertSql, DBHelper.GetConn())
            _insertCmd.Parameters.Add(New SQLiteParameter("@id", i))
            _insertCmd.Parameters.Add(New SQLiteParameter("@work_time_start", _workStarted))
            _insertCmd.Parameters.Add(New SQLiteParameter("@work_time_end", _workEnding))
            _insertCmd.Parameters.Add(New SQLiteParameter("@work_space", _workPlace))
            _insertCmd.Parameters.Add(New SQLiteParameter("@work_unit", _workUnit))
            _insertCmd.Parameters.Add(New SQLiteParameter("@work_title", _workTitle))
            _insertCmd.ExecuteNonQuery()

            ' The period cell is written only when both dates are present; otherwise it is cleared
            ' so text from an earlier run does not remain. Example: start 2010-09-01 and end
            ' 2014-07-01 give 2010-09-01至2014-07-01, and entry one ending in 至今 gives
            ' 2010-09-01至至今.
            If Not IsEmpty(_workStarted) And Not IsEmpty(_workEnding) Then
                ' Entry i maps to table row 12 + i - 1, so entry 1 fills row 12 and entry 5 fills
                ' row 16.
                table.Cell(12 + i - 1, 2).Range.Text = _workStarted & "至" & _workEnding
            Else
                table.Cell(12 + i - 1, 2).Range.Text = ""
            End If


            ' Place, unit and title name are written whether or not the entry is filled, so an
            ' empty entry clears these cells too.
            table.Cell(12 + i - 1, 3).Range.Text = _workPlace
            table.Cell(12 + i - 1, 4).Range.Text = _workUnit
            table.Cell(12 + i - 1, 5).Range.Text = _workTitleName
        Next

    End Sub

End Class

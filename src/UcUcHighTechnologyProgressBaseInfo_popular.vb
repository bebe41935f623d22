' Provides an editing panel for one record of the hp_pop_progress SQLite table and writes the same
' values into a Word table and its bookmarks. The constructor that takes a bookmark name picks the
' Word table, loads the record through init and locks the controls. Edit unlocks them, and Save
' runs Check, then InsertToWord, then Cancel, which relocks the panel and reloads from the
' database. Code fields keep the display name in a text box and the raw code in a matching label:
' the database stores only the label codes, and init rebuilds the names by looking them up in the
' CODE table. GotFocus handlers set the shared hint label and point the shared code tree at the
' focused field.
Imports System.Data.SQLite
Imports System.Text.RegularExpressions

Public Class UcUcHighTechnologyProgressBaseInfo_popular
    Implements IUserControl

    ''' <summary>
    ''' Parameterless constructor only builds the designer controls; it leaves table Nothing and
    ''' loads no data, unlike the constructor that takes a bookmark name.
    ''' </summary>
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    ''' <summary>
    ''' Passes the flag and TableLayoutPanel1 to SetCtrlEnabled, so the panel is locked or unlocked
    ''' in one call; called with False after loading and by Cancel, and with True by Edit.
    ''' </summary>
    Private Sub SetEnable(ByVal enable As Boolean)
        SetCtrlEnabled(TableLayoutPanel1, enable)
    End Sub

    Private Function getSourceName(ByVal str As String) As String

        '输入任务来源，求出任务名称
        Dim sql As String = ""

        sql += "SELECT "
        sql += "c.NAME AS source_name "
        sql += "FROM "
        sql += "CODE c "
        sql += "WHERE c.tag = 'source' "
        sql += "and c.CODE = @code"

        Dim sourceName As String = ""

        Dim cmd As New SQLiteCommand(sql, GetConn())
        cmd.Parameters.Add(New SQLiteParameter("@code", str))
        Dim sdr As SQLiteDataReader = cmd.ExecuteReader
        While sdr.Read
            sourceName = sdr.Item("source_name").ToString
        End While
        ' The reader and command are released before returning, since init calls this once per
        ' source code inside its own read loop on the same connection.
        sdr.Close()
        cmd.Dispose()

        Return sourceName
    End Function
    ''' <summary>
    ''' Loads the stored record into the controls. Each correlated subquery turns a stored code into
    ''' its CODE name under the matching tag, for example rec_unit_code into rec_unit, so text boxes
    ''' get names while the code labels get raw codes. Every row read overwrites the controls, so
    ''' with several rows the last one shows, and with none the controls keep their current text.
    ''' Any exception is shown in a message box and swallowed.
    ''' </summary>
    Private Sub init()

        Try
            ' When doOpenConn returns False nothing is loaded, and the Finally block still calls
            ' CloseConn.
            If doOpenConn() Then
                Dim sql As String
                sql = "SELECT*, (SELECT c.NAME FROM CODE c WHERE c.CODE = rec_unit_code AND c.TAG = 'recUnit') AS rec_unit, (SELECT c.NAME FROM CODE c WHERE c.CODE = review_group_code AND c.TAG = 'reviewGroup') AS review_group, (SELECT c.NAME FROM CODE c WHERE c.CODE = subject_code1 AND c.TAG = 'subject') AS subject1,(SELECT c.NAME FROM CODE c WHERE c.CODE = subject_code2 AND c.TAG = 'subject') AS subject2,(SELECT c.NAME FROM CODE c WHERE c.CODE = industry_code AND c.TAG = 'industry') AS industry,  (SELECT c.NAME FROM CODE c WHERE c.CODE = awardCls_code AND c.TAG = 'awardCls') AS awardCls FROM hp_pop_progress"
                Dim cmd As New SQLiteCommand(sql, GetConn)

                Dim sdr As SQLiteDataReader = cmd.ExecuteReader

                While sdr.Read
                    txtChineseName.Text = sdr.Item("chinese_name").ToString
                    txtEnglishName.Text = sdr.Item("english_name").ToString
                    txtDistributionUnit.Text = sdr.Item("distribution_unit").ToString
                    txtRevision.Text = sdr.Item("revision").ToString
                    txtCumulativeAmount.Text = sdr.Item("cumulative_amount").ToString
                    txtWordCount.Text = sdr.Item("word_count").ToString
                    txtCumulativeImpression.Text = sdr.Item("cumulative_impression").ToString
                    txtIssueVolume.Text = sdr.Item("issue_volume").ToString
                    txtRecNo.Text = sdr.Item("rec_no").ToString
                    txtRecUnit.Text = sdr.Item("rec_unit").ToString
                    lblRecUnitCode.Text = sdr.Item("rec_unit_code").ToString
                    txtResultsNo.Text = sdr.Item("results_no").ToString
                    txtReviewGroup.Text = sdr.Item("review_group").ToString
                    lblReviewGroupCode.Text = sdr.Item("review_group_code").ToString
                    txtSubHeading.Text = sdr.Item("sub_heading").ToString
                    txtSubject1.Text = sdr.Item("subject1").ToString
                    lblSubjectCode1.Text = sdr.Item("subject_code1").ToString
                    txtSubject2.Text = sdr.Item("subject2").ToString
                    lblSubjectCode2.Text = sdr.Item("subject_code2").ToString
                    txtTechnicalField.Text = sdr.Item("technical_field").ToString

                    txtStartTime.Text = sdr.Item("start_time").ToString
                    txtComplete.Text = sdr.Item("complete").ToString

                    txtAwardCls.Text = sdr.Item("awardCls").ToString
                    lblAwardClsCode.Text = sdr.Item("awardCls_code").ToString
                    txtIndustry.Text = sdr.Item("industry").ToString
                    lblIndustryCode.Text = sdr.Item("industry_code").ToString

                    txtPlanAndFundName.Text = sdr.Item("plan_and_fund_name").ToString
                    ' The raw comma-separated codes stay in lblSourceCode for saving, while
                    ' txtSource gets the readable form built below.
                    lblSourceCode.Text = sdr.Item("source_code").ToString

                    Dim sourceCode As String = sdr.Item("source_code").ToString
                    ' Empty elements are dropped, so an empty source_code leaves txtSource empty
                    ' and Check rejects it.
                    Dim arrStr() As String = sourceCode.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)

                    ' Each code becomes code, a dash, its name and a semicolon, so source_code
                    ' A1,D1 yields A1-name;D1-name; and a code without a CODE entry, say X, gives
                    ' X-;.
                    Dim str_source As String = ""
                    For Each str As String In arrStr
                        str_source += str + "-" + getSourceName(str) + ";"
                    Next
                    txtSource.Text = str_source
                End While
                sdr.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & "")
        Finally
            CloseConn()
        End Try
    End Sub


    ''' <summary>
    ''' The body is empty, so this returns False, the Boolean default; the panel edits a single
    ''' record.
    ''' </summary>
    Public Function Add() As Boolean Implements IUserControl.Add

    End Function

    ''' <summary>
    ''' Discards unsaved edits by relocking the controls and reloading the stored record; Save also
    ''' calls this after a successful write, so the panel then shows what was stored.
    ''' </summary>
    Public Sub Cancel() Implements IUserControl.Cancel
        SetEnable(False)
        Init()
    End Sub

    ''' <summary>
    ''' Empty body; nothing is deleted from this panel.
    ''' </summary>
    Public Sub Del() Implements IUserControl.Del

    End Sub

    ''' <summary>
    ''' Unlocks the panel for typing and replaces this control's entry in the shared _UCStateTables,
    ''' indexed by _CurrentUCIndex, with that entry's EditClick value.
    ''' </summary>
    Public Sub Edit() Implements IUserControl.Edit
        SetEnable(True)
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick    '设置为用户手动修改状态
    End Sub

    ''' <summary>
    ''' Empty body, so this returns 0, the Integer default.
    ''' </summary>
    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount

    End Function

    ''' <summary>
    ''' Empty body; the panel holds one record, so there is nothing to move between.
    ''' </summary>
    Public Sub MoveDown() Implements IUserControl.MoveDown

    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp

    End Sub

    ''' <summary>
    ''' Nothing is written unless Check passes, and Cancel, which relocks and reloads, runs only
    ''' after InsertToWord succeeds. On an exception the message is shown and the panel stays
    ''' editable with the user's input intact.
    ''' </summary>
    Public Function Save() As Boolean Implements IUserControl.Save
        ' True means Check passed and InsertToWord raised no error.
        If Check() Then
            '写入文档
            Try
                ' InsertToWord rethrows its own errors, so failures from the database or from Word
                ' land in this handler.
                InsertToWord()
            Catch ex As Exception
                MsgBox(ex.Message & "")
                Return False
            End Try
            '关闭编辑状态
            Me.Cancel()

            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' 检查是否符合要求
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Check() As Boolean
        '奖励类别
        Dim awardCls As String
        '中文名
        Dim chinese_name As String = txtChineseName.Text
        '完成时间
        Dim complete As String
        '所属国民经济行业
        Dim industry As String
        '英文名
        Dim english_name As String
        '推荐单位
        Dim rec_unit As String
        '推荐号
        Dim rec_no As String
        '成果登记号
        Dim results_no As String
        '学科评审组
        Dim review_group As String
        '主题词
        Dim sub_heading As String
        '学科1
        Dim subject1 As String
        '任务来源
        Dim source As String
        '开始时间
        Dim start_time As String
        ' Required fields are checked top to bottom; the first empty one stops the check with a
        ' message and focus on that box, so only one problem is reported per Save. Fields not read
        ' here, such as revision, word count or technical field, are saved without any check.
        If IsEmpty(chinese_name) Then
            MsgBox("项目名称（中文名） 不能为空", , "提示")
            txtChineseName.Focus()
            Return False
        End If
        english_name = txtEnglishName.Text
        If IsEmpty(english_name) Then
            MsgBox("项目名称（英文名） 不能为空", , "提示")
            txtEnglishName.Focus()
            Return False
        End If

        rec_no = txtRecNo.Text
        If IsEmpty(rec_no) Then
            MsgBox("推荐号 不能为空", , "提示")
            txtRecNo.Focus()
            Return False
        End If

        results_no = txtResultsNo.Text
        If IsEmpty(results_no) Then
            MsgBox("成果登记号 不能为空", , "提示")
            txtResultsNo.Focus()
            Return False
        Else
            ' Accepts 360-, then any two characters, a dash, then exactly eight characters:
            ' 360-15-20020019 passes, while 360-15-2002001, with seven after the dash, fails. The
            ' dots match any character, so letters pass as well as digits.
            Dim reg As Regex = New Regex("^360-(.{2})-(.{8})$")

            Dim match As Match = reg.Match(results_no)
            If match.Success Then

            Else
                MsgBox("成果登记号 格式不正确", , "提示")
                Return False
            End If

        End If

        ' Recommending unit, review group, subject, industry and award class are checked through
        ' their name text boxes, not through the code labels that InsertToWord saves.
        rec_unit = txtRecUnit.Text
        If IsEmpty(rec_unit) Then
            MsgBox("推荐单位 不能为空", , "提示")
            txtRecUnit.Focus()
            Return False
        End If


        review_group = txtReviewGroup.Text
        If IsEmpty(review_group) Then
            MsgBox("学科评审组 不能为空", , "提示")
            txtReviewGroup.Focus()
            Return False
        End If
        sub_heading = txtSubHeading.Text
        If IsEmpty(sub_heading) Then
            MsgBox("主题词 不能为空", , "提示")
            txtSubHeading.Focus()
            Return False
        End If

        subject1 = txtSubject1.Text
        If IsEmpty(subject1) Then
            MsgBox("学科1 不能为空", , "提示")
            txtSubject1.Focus()
            Return False
        End If

        industry = txtIndustry.Text
        If IsEmpty(industry) Then
            MsgBox("所属国民经济行业 不能为空", , "提示")
            txtIndustry.Focus()
            Return False
        End If

        awardCls = txtAwardCls.Text
        If IsEmpty(awardCls) Then
            MsgBox("奖励类别 不能为空", , "提示")
            txtAwardCls.Focus()
            Return False
        End If

        source = txtSource.Text
        If IsEmpty(source) Then
            MsgBox("任务来源 不能为空", , "提示")
            txtSource.Focus()
            Return False
        End If

        ' Start and completion dates are optional but must be given together: each filled one must
        ' pass IsDate and requires the other, so 2015-01-01 with an empty completion date is
        ' rejected.
        start_time = txtStartTime.Text
        complete = txtComplete.Text


        If Not IsEmpty(start_time) Then
            If Not IsDate(start_time) Then
                MsgBox("开始时间 格式不正确 如：2015-01-01", , "提示")
                txtStartTime.Focus()
                Return False
            End If

            If IsEmpty(complete) Then
                MsgBox("完成时间 未填写", , "提示")
                txtComplete.Focus()
                Return False
            End If

        End If

        If Not IsEmpty(complete) Then
            If Not IsDate(complete) Then
                MsgBox("完成时间 格式不正确 如：2015-01-01", , "提示")
                txtComplete.Focus()
                Return False
            End If


            If IsEmpty(start_time) Then
                MsgBox("开始时间 未填写", , "提示")
                txtStartTime.Focus()
                Return False
            End If

        End If

        ' With both dates present, equal dates pass because only a positive Compare result is
        ' rejected; a start of 2015-03-01 against a completion of 2015-01-01 gives a positive
        ' result and fails.
        If Not IsEmpty(start_time) And Not IsEmpty(complete) Then
            ' DateTime.Parse is reached only after both strings have passed IsDate above.
            Dim dtStart As DateTime = DateTime.Parse(start_time)
            Dim dtComplete As DateTime = DateTime.Parse(complete)

            If DateTime.Compare(dtStart, dtComplete) > 0 Then
                MsgBox("开始时间大于完成时间，请重新填写", , "提示")
                txtStartTime.Focus()
                Return False
            End If
        End If
        Return True

    End Function

    ''' <summary>
    '''插入修改到Word
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InsertToWord()
        ' Writes in two stages, first the database row, then the Word document, and rethrows
        ' errors unchanged so that Save reports them. When doOpenConn returns False nothing is
        ' written and no error is raised, so Save still returns True.
        Try
            If doOpenConn() Then

                ' Every existing row is deleted before the insert, so the table afterwards holds
                ' only the row inserted below, the single record init shows.
                Dim delSql As String = "DELETE FROM hp_pop_progress"
                Dim delCmd As New SQLiteCommand(delSql, GetConn)
                delCmd.ExecuteNonQuery()
                '编号 中文名 英文名 版权所有单位 版次 各版累计印数 字数 累计印次 累计发行量
                Dim updSql As String = "INSERT INTO hp_pop_progress(chinese_name,english_name,distribution_unit,revision,cumulative_amount,word_count,cumulative_impression,issue_volume,rec_no, rec_unit_code,results_no,awardCls_code, review_group_code,sub_heading,subject_code1,subject_code2,industry_code,technical_field,source_code, plan_and_fund_name, start_time, complete) VALUES (@chinese_name,@english_name,@distribution_unit,@revision,@cumulative_amount,@word_count,@cumulative_impression,@issue_volume,@rec_no, @rec_unit_code,@results_no,@awardCls_code,@review_group_code,@sub_heading,@subject_code1,@subject_code2,@industry_code,@technical_field,@source_code, @plan_and_fund_name, @start_time, @complete)"
                ' Parameters are matched by name, so the order of the Add calls below need not
                ' follow the column list. Code-backed columns take the label values, which are raw
                ' codes, not display names; the names are rebuilt from CODE on the next load.
                Dim updCmd As New SQLiteCommand(updSql, GetConn)


                updCmd.Parameters.Add(New SQLiteParameter("@chinese_name", txtChineseName.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@english_name", txtEnglishName.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@distribution_unit", txtDistributionUnit.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@revision", txtRevision.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@cumulative_amount", txtCumulativeAmount.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@word_count", txtWordCount.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@cumulative_impression", txtCumulativeImpression.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@issue_volume", txtIssueVolume.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@rec_unit_code", lblRecUnitCode.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@sub_heading", txtSubHeading.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@subject_code1", lblSubjectCode1.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@subject_code2", lblSubjectCode2.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@industry_code", lblIndustryCode.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@technical_field", txtTechnicalField.Text))
                ' The raw comma-separated codes go to the database, while the Word table gets the
                ' readable txtSource text further down.
                updCmd.Parameters.Add(New SQLiteParameter("@source_code", lblSourceCode.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@plan_and_fund_name", txtPlanAndFundName.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@start_time", txtStartTime.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@complete", txtComplete.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@review_group_code", lblReviewGroupCode.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@rec_no", txtRecNo.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@results_no", txtResultsNo.Text))
                updCmd.Parameters.Add(New SQLiteParameter("@awardCls_code", lblAwardClsCode.Text))


                updCmd.ExecuteNonQuery()

                '更新到文档
                InputDocByBookmark("项目名称", txtChineseName.Text)

                ' The review group name is written to two bookmarks, 学科评审组 and 学科评审组名称, while its
                ' code goes to a third.
                InputDocByBookmark("学科评审组", txtReviewGroup.Text)
                InputDocByBookmark("学科评审组名称", txtReviewGroup.Text)
                InputDocByBookmark("学科评审组代码", lblReviewGroupCode.Text)
                InputDocByBookmark("学科名称", txtSubject1.Text)
                InputDocByBookmark("学科代码", lblSubjectCode1.Text)
                InputDocByBookmark("成果登记号", txtResultsNo.Text)
                InputDocByBookmark("奖励类别", txtAwardCls.Text)

                ' table.Cell takes (row, column) in the Word table found from the constructor's
                ' bookmark, so these coordinates depend on that table's layout: adding or removing
                ' a row there shifts the index of every row below it.
                table.Cell(2, 3).Range.Text = txtChineseName.Text
                table.Cell(3, 3).Range.Text = txtEnglishName.Text
                table.Cell(4, 3).Range.Text = txtRevision.Text
                table.Cell(5, 3).Range.Text = txtDistributionUnit.Text
                table.Cell(6, 3).Range.Text = txtCumulativeAmount.Text

                table.Cell(4, 5).Range.Text = txtWordCount.Text
                table.Cell(5, 5).Range.Text = txtCumulativeImpression.Text
                table.Cell(6, 5).Range.Text = txtIssueVolume.Text

                table.Cell(9, 2).Range.Text = txtRecUnit.Text

                table.Cell(10, 2).Range.Text = txtSubHeading.Text
                table.Cell(11, 3).Range.Text = txtSubject1.Text
                table.Cell(11, 5).Range.Text = lblSubjectCode1.Text
                table.Cell(12, 3).Range.Text = txtSubject2.Text
                table.Cell(12, 5).Range.Text = lblSubjectCode2.Text

                table.Cell(13, 2).Range.Text = txtIndustry.Text
                table.Cell(14, 2).Range.Text = txtTechnicalField.Text

                ' The Word form shows the code-name text for task sources, not the bare codes
                ' saved in the database.
                table.Cell(15, 2).Range.Text = txtSource.Text

                table.Cell(17, 1).Range.Text = txtPlanAndFundName.Text

                table.Cell(18, 3).Range.Text = txtStartTime.Text
                table.Cell(18, 5).Range.Text = txtComplete.Text

            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Word table that InsertToWord fills by (row, column); set only by the constructor that takes
    ''' a bookmark name, otherwise Nothing.
    ''' </summary>
    Private table As Microsoft.Office.Interop.Word.Table
    ''' <summary>
    ''' Order matters: the controls must exist before init fills them, table is taken before
    ''' loading, and the loaded panel is locked until Edit. Docking with Fill makes the panel fill
    ''' its container.
    ''' </summary>
    Public Sub New(ByVal bookMarkStart As String)

        ' 此调用是设计器所必需的。
        InitializeComponent()
        table = New BookMarksRange(bookMarkStart, Nothing).Table
        init()
        SetEnable(False)
        Me.Dock = DockStyle.Fill
        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub


    ''' <summary>
    ''' Plain text fields call SetSelectedCtrl with Nothing for the text box and label, pass False,
    ''' and only set the hint text; the code-backed fields further down pass their text box and code
    ''' label instead.
    ''' </summary>
    Private Sub txtChineseName_GotFocus(sender As Object, e As EventArgs) Handles txtChineseName.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "项目名称中一般不得用xx研究、企业名称等字样。项目名称字数（含符号）不超过30 个汉字，英文不超过200个字符。"
    End Sub

    Private Sub txtEnglishName_GotFocus(sender As Object, e As EventArgs) Handles txtEnglishName.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "项目名称中一般不得用xx研究、企业名称等字样。项目名称字数（含符号）不超过30 个汉字，英文不超过200个字符。"
    End Sub

    Private Sub txtRevision_GotFocus(sender As Object, e As EventArgs) Handles txtRevision.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "版次。"
    End Sub

    Private Sub txtDistributionUnit_GotFocus(sender As Object, e As EventArgs) Handles txtDistributionUnit.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "出版发行单位。"
    End Sub

    Private Sub txtCumulativeAmount_GotFocus(sender As Object, e As EventArgs) Handles txtCumulativeAmount.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "各版累计印数。"
    End Sub

    Private Sub txtWordCount_GotFocus(sender As Object, e As EventArgs) Handles txtWordCount.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "字数。"
    End Sub

    Private Sub txtCumulativeImpression_GotFocus(sender As Object, e As EventArgs) Handles txtCumulativeImpression.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "累计印次。"
    End Sub

    Private Sub txtIssueVolume_GotFocus(sender As Object, e As EventArgs) Handles txtIssueVolume.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "累计发行量。"
    End Sub

    Private Sub txtRecNo_GotFocus(sender As Object, e As EventArgs) Handles txtRecNo.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "请填写推荐单位提供的8位推荐号（如0001-101）。其中前4位为学校代码，第6位为奖种代码(如果奖种为字母，字母必须大写)，后两位为顺序号。"
    End Sub

    Private Sub txtResultsNo_GotFocus(sender As Object, e As EventArgs) Handles txtResultsNo.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "请填写成果登记号（如360-15-20020019），其中前4位为""360-""，第5-6位为年份，第8位为项目类型""1为基础理论和软科学，2为应用技术""。第9-11位为学校代码，后4位为流水号。"
    End Sub

    ''' <summary>
    ''' Code-backed fields pass the text box and its code label to SetSelectedCtrl, then hand the
    ''' box's Tag to getNode with the shared tree g_tvCode. This one passes sender, which is
    ''' txtAwardCls; the assignment to TextBoxEx throws if the sender is of another type.
    ''' </summary>
    Private Sub txtAwardCls_GotFocus(sender As Object, e As EventArgs) Handles txtAwardCls.GotFocus
        SetSelectedCtrl(sender, lblAwardClsCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。查看填写说明。"
        Dim obj As TextBoxEx = sender
        Dim tag As String = obj.Tag
        getNode(tag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtRecUnit_GotFocus(sender As Object, e As EventArgs) Handles txtRecUnit.GotFocus
        SetSelectedCtrl(txtRecUnit, lblRecUnitCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim obj As TextBoxEx = sender
        Dim tag As String = obj.Tag
        getNode(tag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtReviewGroup_GotFocus(sender As Object, e As EventArgs) Handles txtReviewGroup.GotFocus
        SetSelectedCtrl(txtReviewGroup, lblReviewGroupCode, False, g_tvCode)
        g_lblHint.Text = "学科评审组，必填。"
        Dim obj As TextBoxEx = sender
        Dim tag As String = obj.Tag
        getNode(tag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtSubHeading_GotFocus(sender As Object, e As EventArgs) Handles txtSubHeading.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按《国家汉语主题词表》填写3个至7个与推荐项目技术内容密切相关的主题词，每个词语间应加""；""号。"
    End Sub

    ''' <summary>
    ''' Subject, industry and source pass True as getNode's last argument, while award class,
    ''' recommending unit and review group pass False.
    ''' </summary>
    Private Sub txtSubject1_GotFocus(sender As Object, e As EventArgs) Handles txtSubject1.GotFocus
        SetSelectedCtrl(txtSubject1, lblSubjectCode1, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim obj As TextBoxEx = sender
        Dim tag As String = obj.Tag
        getNode(tag, g_tvCode, Nothing, True)
    End Sub

    Private Sub lblSubjectCode1_GotFocus(sender As Object, e As EventArgs) Handles lblSubjectCode1.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "选择学科名称时，自动填入。"
    End Sub

    Private Sub txtSubject2_GotFocus(sender As Object, e As EventArgs) Handles txtSubject2.GotFocus
        SetSelectedCtrl(txtSubject2, lblSubjectCode2, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim obj As TextBoxEx = sender
        Dim tag As String = obj.Tag
        getNode(tag, g_tvCode, Nothing, True)
    End Sub

    Private Sub lblSubjectCode2_GotFocus(sender As Object, e As EventArgs) Handles lblSubjectCode2.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "选择学科名称时，自动填入。"
    End Sub

    Private Sub txtIndustry_GotFocus(sender As Object, e As EventArgs) Handles txtIndustry.GotFocus
        SetSelectedCtrl(txtIndustry, lblIndustryCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim obj As TextBoxEx = sender
        Dim tag As String = obj.Tag
        getNode(tag, g_tvCode, Nothing, True)
    End Sub

    Private Sub txtTechnicalField_GotFocus(sender As Object, e As EventArgs) Handles txtTechnicalField.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "所属科学技术领域。"
    End Sub

    ''' <summary>
    ''' Unlike the other fields, txtSource passes True as the third argument of SetSelectedCtrl, and
    ''' after the tree is loaded it pre-checks nodes from g_multipleChooseStr.
    ''' </summary>
    Private Sub txtSource_GotFocus(sender As Object, e As EventArgs) Handles txtSource.GotFocus
        txtSource.SelectionStart = 0
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。A1、国家科技攻关计划，A2、863计划，A3、973计划，A4、其他计划；B.部委计划；C.省、市、自治区计划；D1、国家自然科学基金，D2、其他基金；E.企业；F.国际合作；G.非职务； " & _
                          "H.自选；I.其他； -般不超过200个字符。"

        '获取代码表节点
        SetSelectedCtrl(txtSource, lblSourceCode, True, g_tvCode)
        Dim tag As String = txtSource.Tag
        getNode(tag, g_tvCode, Nothing, True)

        Dim strSource() As String
        ' The string is split on ';' and each piece is compared exactly with node text. For a top
        ' node with children, each matching child is checked and counted; the node expands once
        ' any child matches and is itself checked when the count reaches its child count. Example:
        ' with children a and b, the string a;b checks a and expands the node, then checks b, and
        ' the count 2 equals 2, so the parent is checked. A top node without children is checked
        ' when its own text matches a piece.
        If Not g_multipleChooseStr = "" Then
            strSource = g_multipleChooseStr.Split(";"c)
            For Each pNode As TreeNode In g_tvCode.Nodes
                ' iChecked is reset for each top node but not for each piece, so it totals the
                ' matches over all pieces for that node.
                Dim iChecked As Integer = 0
                For Each chStr As String In strSource
                    If pNode.Nodes.Count > 0 Then
                        For Each cNode As TreeNode In pNode.Nodes
                            If chStr.Equals(cNode.Text) Then
                                cNode.Checked = True
                                iChecked = iChecked + 1
                            End If
                        Next
                        If iChecked > 0 Then
                            pNode.Expand()
                        End If
                        If iChecked = pNode.Nodes.Count Then
                            pNode.Checked = True
                        End If

                    Else
                        If chStr.Equals(pNode.Text) Then
                            pNode.Checked = True
                        End If
                    End If
                Next
            Next
        End If
    End Sub


    Private Sub txtPlanAndFundName_GotFocus(sender As Object, e As EventArgs) Handles txtPlanAndFundName.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "具体计划、基金名称和编号。"

    End Sub

    Private Sub txtStartTime_GotFocus(sender As Object, e As EventArgs) Handles txtStartTime.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtComplete_GotFocus(sender As Object, e As EventArgs) Handles txtComplete.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    ''' <summary>
    ''' Only Backspace, Chr(8), is let through, and it clears both the second subject and its code
    ''' together; any other key is marked handled, so typing cannot change the text.
    ''' </summary>
    Private Sub txtSubject2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSubject2.KeyPress
        If e.KeyChar = Chr(8) Then
            txtSubject2.Text = ""
            lblSubjectCode2.Text = ""
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows in Label23 how many characters remain: half the bytes left under MaxByteLength,
    ''' rounded down by Int. With a MaxByteLength of 200 and 51 bytes used, (200 - 51) / 2 = 74.5,
    ''' which gives 74.
    ''' </summary>
    Private Sub txtPlanAndFundName_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPlanAndFundName.KeyUp
        Dim remChrs As Integer = Int((txtPlanAndFundName.MaxByteLength - GetByteLength(txtPlanAndFundName.Text)) / 2)
        Dim strCap As String = "计划、基金名称和编号：（限输入" & remChrs.ToString & "字）"
        Label23.Text = strCap
    End Sub

    ''' <summary>
    ''' Same caption update as KeyUp, so text changes made without a key press, such as init loading
    ''' the field or a paste, also refresh the count.
    ''' </summary>
    Private Sub txtPlanAndFundName_TextChanged(sender As Object, e As EventArgs) Handles txtPlanAndFundName.TextChanged
        Dim remChrs As Integer = Int((txtPlanAndFundName.MaxByteLength - GetByteLength(txtPlanAndFundName.Text)) / 2)
        Dim strCap As String = "计划、基金名称和编号：（限输入" & remChrs.ToString & "字）"
        Label23.Text = strCap

    End Sub
End Class

' Edits the basic information of a patent project that is kept in the bookmarks of an open Word
' document. init reads the bookmarks into the shared g_ProjectBasicInfo object and the code
' labels, then copies the object into the text boxes. The fields stay disabled until Edit enables
' TableLayoutPanel1. Save runs Check, writes every field back through InsertToWord, and then calls
' Cancel, which disables the fields and runs init again. Click and GotFocus handlers set the hint
' text in g_lblHint and link coded fields to the code tree g_tvCode; KeyPress and TextChanged
' handlers limit what each box can hold.
Imports System.Windows.Forms
Imports System.Text.RegularExpressions

Partial Public Class UcHighPatentBaseInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    '取消
    Public Sub Cancel() Implements IUserControl.Cancel
        ' init reads every field back from the document, so unsaved edits are dropped.
        SetCtrlEnabled(TableLayoutPanel1, False)
        init()
    End Sub

    ''' <summary>
    ''' Enables every field in TableLayoutPanel1 and stores the state that EditClick returns as the
    ''' entry at _CurrentUCIndex.
    ''' </summary>
    Public Sub Edit() Implements IUserControl.Edit
        SetCtrlEnabled(TableLayoutPanel1, True)
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()
    End Sub

    ''' <summary>
    ''' Nothing is written unless every check passes. Cancel then disables the fields and reloads
    ''' them from the bookmarks.
    ''' </summary>
    Public Function Save() As Boolean Implements IUserControl.Save
        ' If Check fails, it has already shown a message, the document is untouched and the fields
        ' stay enabled so the user can correct them.
        If Check() Then
            ' InsertToWord catches its own exceptions, so a write that fails partway still reaches
            ' Cancel and Save returns True. The reload then shows what is actually in the
            ' document.
            InsertToWord()
            Cancel()
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Stops at the first failing field with one message, as UcCommonBaseInfo.Check does for the
    ''' same fields. Dates are optional and only checked when something is entered.
    ''' </summary>
    Private Function Check() As Boolean
        ' The name, subject words, recommendation number and result number are trimmed before the
        ' empty test, so leading and trailing spaces do not count; the remaining fields are tested
        ' exactly as typed.
        If IsEmpty(Trim(txtChineseName.Text)) Then
            MsgBox("项目名称（中文名） 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtChineseName.Focus()
            Return False
        End If
        If IsEmpty(Trim(txtEnglishName.Text)) Then
            MsgBox("项目名称（英文名） 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtEnglishName.Focus()
            Return False
        End If
        If IsEmpty(Trim(txtSubHeading.Text)) Then
            MsgBox("主题词 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtSubHeading.Focus()
            Return False
        End If
        If IsEmpty(Trim(txtRecNo.Text)) Then
            MsgBox("推荐号 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtRecNo.Focus()
            Return False
        End If
        If IsEmpty(txtRecUnit.Text) Then
            MsgBox("推荐单位 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtRecUnit.Focus()
            Return False
        End If
        If IsEmpty(Trim(txtResultsNo.Text)) Then
            MsgBox("成果登记号 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtResultsNo.Focus()
            Return False
        Else
            ' "360-", two characters, a hyphen, eight characters, e.g. "360-14-20020019".
            Dim regex As New Regex("^360-(.{2})-(.{8})$")
            ' The untrimmed text is matched. "360-14-20020019" passes, "360-14-2002001" fails
            ' because the last part has only seven characters, and a trailing space fails even
            ' though the empty test above trimmed it. "." accepts any character, so letters in the
            ' year or serial part still pass.
            If Not regex.Match(txtResultsNo.Text).Success Then
                MsgBox("成果登记号 格式不正确", MsgBoxStyle.OkOnly, "提示")
                ' Unlike the other failures, this branch shows its message without moving focus to
                ' the box.
                Return False
            End If
        End If
        ' An empty recommendation time passes. A non-empty one must be accepted by IsDate under
        ' the current culture; for example "2014-02-30" fails because that day does not exist.
        If Not IsEmpty(txtRecTime.Text) Then
            If Not IsDate(txtRecTime.Text) Then
                MsgBox("推荐时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                txtRecTime.Focus()
                Return False
            End If
        End If
        If IsEmpty(txtPublish.Text) Then
            MsgBox("项目名称可否公布 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtPublish.Focus()
            Return False
        End If
        If IsEmpty(txtSecrecyLevel.Text) Then
            MsgBox("项目密级 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtSecrecyLevel.Focus()
            Return False
        End If
        ' As in InsertToWord, the secrecy code label decides: any code other than "9" needs a term.
        If Not lblSecrecyLevelCode.Text.Equals("9") Then
            ' Only the value zero is rejected; when the code label reads "9", the term is not
            ' examined at all.
            If nudSecrecyTerm.Value = 0 Then
                MsgBox("保密期限 不能为0年", MsgBoxStyle.OkOnly, "提示")
                nudSecrecyTerm.Focus()
                Return False
            End If
        End If
        If Not IsEmpty(txtSecretDate.Text) Then
            If Not IsDate(txtSecretDate.Text) Then
                MsgBox("定密日期 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                txtSecretDate.Focus()
                Return False
            End If
        End If
        If IsEmpty(txtSubject1.Text) Then
            MsgBox("学科1 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtSubject1.Focus()
            Return False
        End If
        If IsEmpty(txtReviewGroup.Text) Then
            MsgBox("学科评审组 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtReviewGroup.Focus()
            Return False
        End If
        If IsEmpty(txtIndustry.Text) Then
            MsgBox("所属国民经济行业 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtIndustry.Focus()
            Return False
        End If
        If IsEmpty(txtSource.Text) Then
            MsgBox("任务来源 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtSource.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes every field to its bookmark inside one Try, so the first failing write skips all the
    ''' writes after it while the earlier ones stay in the document. Some values go to two
    ''' bookmarks: the Chinese name, subject 1 name and code, and the review group. init reads back
    ''' only one bookmark of each pair, so both writes must be kept together here.
    ''' </summary>
    Private Sub InsertToWord()
        Try
            DocUtilsModule.InputDocByBookmark("项目名称中文名", Trim(txtChineseName.Text))
            DocUtilsModule.InputDocByBookmark("项目名称", Trim(txtChineseName.Text))
            DocUtilsModule.InputDocByBookmark("项目名称英文名", Trim(txtEnglishName.Text))
            DocUtilsModule.InputDocByBookmark("主题词", Trim(txtSubHeading.Text))
            DocUtilsModule.InputDocByBookmark("推荐号", Trim(txtRecNo.Text))
            ' The result number is trimmed here, just as it was trimmed for the empty test in
            ' Check.
            DocUtilsModule.InputDocByBookmark("成果登记号", Trim(txtResultsNo.Text))
            DocUtilsModule.InputDocByBookmark("推荐单位", txtRecUnit.Text)
            DocUtilsModule.InputDocByBookmark("推荐时间", txtRecTime.Text)
            DocUtilsModule.InputDocByBookmark("项目名称可否公布", txtPublish.Text)
            DocUtilsModule.InputDocByBookmark("项目密级", txtSecrecyLevel.Text)
            DocUtilsModule.InputDocByBookmark("学科分类名称1", txtSubject1.Text)
            DocUtilsModule.InputDocByBookmark("学科名称", txtSubject1.Text)
            DocUtilsModule.InputDocByBookmark("学科分类代码1", txtCode1.Text)
            DocUtilsModule.InputDocByBookmark("学科代码", txtCode1.Text)
            DocUtilsModule.InputDocByBookmark("学科评审组", txtReviewGroup.Text)
            ' The code labels are written next to their text, so the label filled from the code
            ' tree must match the text box at the time of saving.
            DocUtilsModule.InputDocByBookmark("学科评审组代码", lblReviewGroup.Text)
            DocUtilsModule.InputDocByBookmark("学科评审组名称", txtReviewGroup.Text)
            DocUtilsModule.InputDocByBookmark("所属国民经济行业", txtIndustry.Text)
            DocUtilsModule.InputDocByBookmark("任务来源", txtSource.Text)
            DocUtilsModule.InputDocByBookmark("学校代码", lblRecUnitCode.Text)
            DocUtilsModule.InputDocByBookmark("项目名称可否公布代码", lblPublishCode.Text)
            DocUtilsModule.InputDocByBookmark("项目密级代码", lblSecrecyLevelCode.Text)
            DocUtilsModule.InputDocByBookmark("所属国民经济行业代码", lblIndustryCode.Text)
            DocUtilsModule.InputDocByBookmark("任务来源代码", lblSourceCode.Text)
            ' The same code label that decides the term check in Check decides here whether the
            ' three secrecy bookmarks get the user's values.
            If Not lblSecrecyLevelCode.Text.Equals("9") Then
                DocUtilsModule.InputDocByBookmark("定密日期", txtSecretDate.Text)
                ' CStr turns the decimal value into text, for example 10 becomes "10". init later
                ' parses that text back with Decimal.TryParse, so the term survives a save and
                ' reload.
                DocUtilsModule.InputDocByBookmark("保密期限", CStr(nudSecrecyTerm.Value))
                DocUtilsModule.InputDocByBookmark("定密审查机构", txtSecReviewMechanism.Text)
            Else
                ' Writing empty text clears any date, term or mechanism left over from an earlier
                ' save that used a different code.
                DocUtilsModule.InputDocByBookmark("定密日期", "")
                DocUtilsModule.InputDocByBookmark("保密期限", "")
                DocUtilsModule.InputDocByBookmark("定密审查机构", "")
            End If
            DocUtilsModule.InputDocByBookmark("学科分类名称2", txtSubject2.Text)
            DocUtilsModule.InputDocByBookmark("学科分类代码2", txtCode2.Text)
            DocUtilsModule.InputDocByBookmark("所属科学技术领域", txtTechnicalField.Text)
            DocUtilsModule.InputDocByBookmark("具体计划、基金的名称和编号", txtPlanAndFundName.Text)
            DocUtilsModule.InputDocByBookmark("授权", txtWarrant.Text)
            DocUtilsModule.InputDocByBookmark("申请", txtApply.Text)
        Catch ex As Exception
            ' Only the exception message is shown. Save still continues to Cancel and reload.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "提示")
        End Try


    End Sub

    ''' <summary>
    ''' init reads bookmarks, so the Word document must be reachable when the control is
    ''' constructed; any load failure is shown there.
    ''' </summary>
    Sub New()
        InitializeComponent()
        ' The document is read before Dock is set. A failure inside init shows its message box
        ' while the control is still being constructed, and construction goes on.
        init()
        Me.Dock = DockStyle.Fill

    End Sub

    ''' <summary>
    ''' Fills g_ProjectBasicInfo from the bookmarks first, then copies it into the text boxes. One
    ''' failing read or conversion stops everything after it and shows its message. Because the
    ''' text boxes are filled last, an error anywhere above leaves all of them at their designer
    ''' values.
    ''' </summary>
    Private Sub init()
        Try
            ' Each read feeds the shared g_ProjectBasicInfo object, which other code can also see.
            ' Because an exception ends the Try, the object may be left partly updated.
            g_ProjectBasicInfo.ChName = GetBookmarkContent("项目名称中文名")
            g_ProjectBasicInfo.EnName = GetBookmarkContent("项目名称英文名")
            g_ProjectBasicInfo.SubHeading = GetBookmarkContent("主题词")
            g_ProjectBasicInfo.RecommendNo = GetBookmarkContent("推荐号")
            g_ProjectBasicInfo.ResultsNo = GetBookmarkContent("成果登记号")
            g_ProjectBasicInfo.RecommendUnit = GetBookmarkContent("推荐单位")
            g_ProjectBasicInfo.RecommendTime = GetBookmarkContent("推荐时间")
            g_ProjectBasicInfo.Publish = GetBookmarkContent("项目名称可否公布")
            g_ProjectBasicInfo.SecrecyLevel = GetBookmarkContent("项目密级")
            g_ProjectBasicInfo.SecretDate = GetBookmarkContent("定密日期")
            g_ProjectBasicInfo.SubjectName1 = GetBookmarkContent("学科分类名称1")
            g_ProjectBasicInfo.SubjectCode1 = GetBookmarkContent("学科分类代码1")
            g_ProjectBasicInfo.ReviewGroup = GetBookmarkContent("学科评审组名称")
            g_ProjectBasicInfo.Industry = GetBookmarkContent("所属国民经济行业")
            g_ProjectBasicInfo.Source = GetBookmarkContent("任务来源")
            g_ProjectBasicInfo.SecrecyTerm = GetBookmarkContent("保密期限")
            g_ProjectBasicInfo.SecReviewMechanism = GetBookmarkContent("定密审查机构")
            g_ProjectBasicInfo.SubjectName2 = GetBookmarkContent("学科分类名称2")
            g_ProjectBasicInfo.SubjectCode2 = GetBookmarkContent("学科分类代码2")
            g_ProjectBasicInfo.TechnicalField = GetBookmarkContent("所属科学技术领域")
            g_ProjectBasicInfo.PlanAndFundName = GetBookmarkContent("具体计划、基金的名称和编号")
            g_ProjectBasicInfo.PatentGrantTime = GetBookmarkContent("授权")
            g_ProjectBasicInfo.PatentApplyTime = GetBookmarkContent("申请")
            g_ProjectBasicInfo.StartTime = GetBookmarkContent("起始")
            g_ProjectBasicInfo.Complete = GetBookmarkContent("完成")
            g_ProjectBasicInfo.PropertyRight = GetBookmarkContent("授权的其他知识产权")
            ' The code labels are filled directly from their own bookmarks and skip
            ' g_ProjectBasicInfo. They are the codes that InsertToWord writes back.
            lblRecUnitCode.Text = GetBookmarkContent("学校代码")
            lblReviewGroup.Text = GetBookmarkContent("学科评审组代码")
            lblPublishCode.Text = GetBookmarkContent("项目名称可否公布代码")
            lblSourceCode.Text = GetBookmarkContent("任务来源代码")
            lblIndustryCode.Text = GetBookmarkContent("所属国民经济行业代码")
            lblSecrecyLevelCode.Text = GetBookmarkContent("项目密级代码")
            Dim term As Decimal
            ' For example, "15" gives 15, while an empty bookmark or "ten" gives 0.
            If Not IsEmpty(g_ProjectBasicInfo.SecrecyTerm) AndAlso Decimal.TryParse(g_ProjectBasicInfo.SecrecyTerm, term) Then
                ' A non-numeric term counts as empty, and one outside Minimum and Maximum is held
                ' to that limit, so the text boxes below are still filled.
                nudSecrecyTerm.Value = Math.Max(nudSecrecyTerm.Minimum, Math.Min(nudSecrecyTerm.Maximum, term))
            Else
                nudSecrecyTerm.Value = 0
            End If


            ' Copying from the object rather than from the bookmarks keeps the boxes and
            ' g_ProjectBasicInfo identical after each load.
            txtChineseName.Text = g_ProjectBasicInfo.ChName
            txtEnglishName.Text = g_ProjectBasicInfo.EnName
            txtSubHeading.Text = g_ProjectBasicInfo.SubHeading
            txtRecNo.Text = g_ProjectBasicInfo.RecommendNo
            txtResultsNo.Text = g_ProjectBasicInfo.ResultsNo
            txtRecUnit.Text = g_ProjectBasicInfo.RecommendUnit
            txtRecTime.Text = g_ProjectBasicInfo.RecommendTime
            txtPublish.Text = g_ProjectBasicInfo.Publish
            txtSecrecyLevel.Text = g_ProjectBasicInfo.SecrecyLevel
            txtSecretDate.Text = g_ProjectBasicInfo.SecretDate
            txtSubject1.Text = g_ProjectBasicInfo.SubjectName1
            txtCode1.Text = g_ProjectBasicInfo.SubjectCode1
            txtSubject2.Text = g_ProjectBasicInfo.SubjectName2
            txtCode2.Text = g_ProjectBasicInfo.SubjectCode2
            txtReviewGroup.Text = g_ProjectBasicInfo.ReviewGroup
            txtIndustry.Text = g_ProjectBasicInfo.Industry
            txtSource.Text = g_ProjectBasicInfo.Source
            txtSecReviewMechanism.Text = g_ProjectBasicInfo.SecReviewMechanism
            txtTechnicalField.Text = g_ProjectBasicInfo.TechnicalField
            txtPlanAndFundName.Text = g_ProjectBasicInfo.PlanAndFundName
            txtWarrant.Text = g_ProjectBasicInfo.PatentGrantTime
            txtApply.Text = g_ProjectBasicInfo.PatentApplyTime
            ' Seeds g_multipleChooseStr with the saved task sources, so that txtSource_Click can
            ' check the matching tree nodes before the user picks anything.
            g_multipleChooseStr = g_ProjectBasicInfo.Source
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "提示")
        End Try
    End Sub


    ''' <summary>
    ''' Free-text fields pass Nothing to SetSelectedCtrl, which unlinks the code tree from the
    ''' previous coded field, and then show the filling rule in the hint label.
    ''' </summary>
    Private Sub txtChineseName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChineseName.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "项目名称中一般不得用xx研究、企业名称等字样。项目名称字数（含符号）不超过30 个汉字，英文不超过200个字符。"
    End Sub


    Private Sub txtEnglishName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEnglishName.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "项目名称中一般不得用xx研究、企业名称等字样。项目名称字数（含符号）不超过30 个汉字，英文不超过200个字符。"
    End Sub


    Private Sub txtSubHeading_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubHeading.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按《国家汉语主题词表》填写3个至7个与推荐项目技术内容密切相关的主题词，每个词语间应加""；""号。"
    End Sub


    Private Sub txtRecNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecNo.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "请填写推荐单位提供的8位推荐号（如0001-101）。其中前4位为学校代码，第6位为奖种代码(如果奖种为字母，字母必须大写)，后两位为顺序号。"
    End Sub


    Private Sub txtResultsNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtResultsNo.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "请填写成果登记号（如360-14-20020019），其中前4位为""360-""，第5-6位为年份，第8位为项目类型""1为基础理论和软科学，2为应用技术""。第9-11位为学校代码，后4位为流水号。"
    End Sub


    ''' <summary>
    ''' Coded fields react to GotFocus rather than Click, so reaching them with Tab also links them
    ''' to the tree. The box and its code label are handed to SetSelectedCtrl, and the key stored in
    ''' Tag goes to getNode.
    ''' </summary>
    Private Sub txtRecUnit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecUnit.GotFocus
        SetSelectedCtrl(txtRecUnit, lblRecUnitCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim str As String = CStr(txtRecUnit.Tag)
        Call getNode(str, g_tvCode, Nothing, False)
    End Sub


    Private Sub txtRecTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecTime.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub


    ''' <summary>
    ''' Subject 1 passes txtCode1, a text box rather than a label, as its code target, and it is
    ''' saved to the subject code bookmarks.
    ''' </summary>
    Private Sub txtSubject1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject1.GotFocus
        SetSelectedCtrl(txtSubject1, txtCode1, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim str As String = CStr(txtSubject1.Tag)
        Call getNode(str, g_tvCode, Nothing, True)
    End Sub


    ''' <summary>
    ''' Subject 2 is linked to txtCode2, so a choice from the tree fills its own name and code pair.
    ''' </summary>
    Private Sub txtSubject2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject2.GotFocus
        SetSelectedCtrl(txtSubject2, txtCode2, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim str As String = CStr(txtSubject1.Tag)
        Call getNode(str, g_tvCode, Nothing, True)
    End Sub


    Private Sub txtPublish_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPublish.GotFocus
        SetSelectedCtrl(txtPublish, lblPublishCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim str As String = CStr(txtPublish.Tag)
        Call getNode(str, g_tvCode, Nothing, False)
    End Sub


    ''' <summary>
    ''' The label paired here is lblSecrecyLevelCode, whose text decides the term check in Check and
    ''' the secrecy writes in InsertToWord.
    ''' </summary>
    Private Sub txtSecrecyLevel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecrecyLevel.GotFocus
        SetSelectedCtrl(txtSecrecyLevel, lblSecrecyLevelCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim str As String = CStr(txtSecrecyLevel.Tag)
        Call getNode(str, g_tvCode, Nothing, False)
    End Sub


    Private Sub txtSecretDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecretDate.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub


    Private Sub txtSecReviewMechanism_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecReviewMechanism.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指有权审定批准项目密级的上级主管部门。－般不超过20个字。"
    End Sub

    ''' <summary>
    ''' The review group code goes to lblReviewGroup, which InsertToWord writes to the review-group
    ''' code bookmark.
    ''' </summary>
    Private Sub txtReviewGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReviewGroup.GotFocus
        SetSelectedCtrl(txtReviewGroup, lblReviewGroup, False, g_tvCode)
        g_lblHint.Text = "参看推荐书填写说明。"
        Dim str As String = CStr(txtReviewGroup.Tag)
        Call getNode(str, g_tvCode, Nothing, False)
    End Sub


    Private Sub txtIndustry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIndustry.GotFocus
        SetSelectedCtrl(txtIndustry, lblIndustryCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边字母为代码，对应汉字为填写内容），鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim str As String = CStr(txtIndustry.Tag)
        Call getNode(str, g_tvCode, Nothing, False)
    End Sub


    ''' <summary>
    ''' Unlike the other free-text fields, this one passes its box to SetSelectedCtrl, but with no
    ''' code target.
    ''' </summary>
    Private Sub txtTechnicalField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTechnicalField.Click
        SetSelectedCtrl(txtTechnicalField, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过50个字。"
    End Sub


    ''' <summary>
    ''' txtSource is the only field that passes True as SetSelectedCtrl's third argument, and it
    ''' then checks the tree nodes that match the saved sources.
    ''' </summary>
    Private Sub txtSource_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSource.Click
        txtSource.SelectionStart = 0
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。A1、国家科技攻关计划，A2、863计划，A3、973计划，A4、其他计划；B.部委计划；C.省、市、自治区计划；D1、国家自然科学基金，D2、其他基金；E.企业；F.国际合作；G.非职务； H.自选；I.其他； -般不超过200个字符。"
        SetSelectedCtrl(txtSource, lblSourceCode, True, g_tvCode)
        Dim str As String = CStr(txtSource.Tag)
        Call getNode(str, g_tvCode, Nothing, True)
        ' The saved string is split on the ASCII ";" only. Items are compared exactly, without
        ' trimming and with case, so a value separated by a full-width "；" or followed by a space
        ' stays one item and matches no node.
        If g_multipleChooseStr <> "" Then
            Dim data() As String = g_multipleChooseStr.Split(";"c)
            For Each tn As TreeNode In g_tvCode.Nodes
                ' count is reset for each top node but adds up across all items, so it holds how
                ' many children of this node matched any item.
                Dim count As Integer = 0
                For Each item As String In data
                    If tn.Nodes.Count > 0 Then
                        For Each cnTn As TreeNode In tn.Nodes
                            If item.Equals(cnTn.Text) Then
                                cnTn.Checked = True
                                count += 1
                            End If
                        Next
                        ' A parent expands once any child matches, and it is checked only when the
                        ' number of matches equals its number of children. For example, with 3
                        ' children and "A1;A2;A3" all matching, the count reaches 3 and the parent
                        ' is checked.
                        If count > 0 Then
                            tn.Expand()
                        End If
                        If count = tn.Nodes.Count Then
                            tn.Checked = True
                        End If
                    Else
                        ' A top node with no children is checked when an item equals its own text.
                        If item.Equals(tn.Text) Then
                            tn.Checked = True
                        End If
                    End If
                Next
            Next
        End If

    End Sub


    Private Sub txtPlanAndFundName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指任务来源中的各类研究开发项目列入计划、基金的名称和编号。要求不超过300 个汉字。"
    End Sub


    Private Sub txtWarrant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWarrant.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub


    Private Sub txtApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApply.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    ''' <summary>
    ''' This control has no rows, so the list operations of IUserControl do nothing. Add reports
    ''' success and GetRowsCount reports zero.
    ''' </summary>
    Public Function Add() As Boolean Implements IUserControl.Add


        Return True
    End Function

    Public Sub Del() Implements IUserControl.Del

    End Sub

    Public Sub MoveDown() Implements IUserControl.MoveDown

    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp

    End Sub

    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        Return 0
    End Function

    Private Sub nudSecrecyTerm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudSecrecyTerm.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指定密审查机构批准的保密年限（填写整数年限），最高保密年限100年"
    End Sub

    ''' <summary>
    ''' Only Backspace gets through, and it clears both the subject 2 name and its code. Every other
    ''' key is swallowed, so this field can be filled only from the code tree, or emptied.
    ''' </summary>
    Private Sub txtSubject2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSubject2.KeyPress
        If e.KeyChar = Chr(8) Then
            txtSubject2.Text = ""
            txtCode2.Text = ""
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' KeyPress sees only typed characters, not pasted text. The same boxes therefore also run the
    ''' TextChanged handlers below, which pass their text and MaxLength to bSubstring.
    ''' </summary>
    Private Sub txtChineseName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChineseName.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtEnglishName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnglishName.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtSubHeading_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSubHeading.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtRecNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecNo.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtResultsNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtResultsNo.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtSecReviewMechanism_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSecReviewMechanism.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtTechnicalField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTechnicalField.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    ''' <summary>
    ''' An Enter keypress is dropped, so no carriage return reaches the date text that Check passes
    ''' to IsDate.
    ''' </summary>
    Private Sub txtRecTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecTime.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True
    End Sub

    Private Sub txtSecretDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSecretDate.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' The text is replaced with bSubstring's result for the box's MaxLength. The same pattern is
    ''' repeated for each length-limited box below.
    ''' </summary>
    Private Sub txtChineseName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChineseName.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub


    Private Sub txtEnglishName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEnglishName.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub

    Private Sub txtSubHeading_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubHeading.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub

    Private Sub txtRecNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecNo.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub

    Private Sub txtResultsNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtResultsNo.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub

    Private Sub txtSecReviewMechanism_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecReviewMechanism.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub

    Private Sub txtTechnicalField_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTechnicalField.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub

    ''' <summary>
    ''' Shows how many characters are left as MaxLength minus the current length. For example, with
    ''' MaxLength 300 and 12 characters entered, the label shows 288.
    ''' </summary>
    Private Sub txtPlanAndFundName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPlanAndFundName.KeyUp
        Dim count As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim lblText As String
        lblText = "计划、基金名称和编号：（限输入" & count.ToString & "字）"
        Label22.Text = lblText
    End Sub

    ''' <summary>
    ''' TextChanged also covers text set by init or pasted in, which KeyUp would miss, so Label22
    ''' stays correct after a reload.
    ''' </summary>
    Private Sub txtPlanAndFundName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.TextChanged
        Dim count As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim lblText As String
        lblText = "计划、基金名称和编号：（限输入" & count.ToString & "字）"
        Label22.Text = lblText
    End Sub


End Class

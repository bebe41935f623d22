Partial Public Class UcReportTechnologyProgressBaseInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    ''' <summary>
    ''' 初始化窗体
    ''' </summary>
    Public Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        init() '初始化项目名称的显示
        ' Computes the remaining-character count for the plan and fund label after init has filled
        ' the box. When the loaded text is empty, the box's text does not change and TextChanged
        ' never fires, so this call is what gives the label its first value. For example, a
        ' MaxLength of 300 with 40 loaded characters shows 260.
        Dim nlength As Integer = Me.txtPlanAndFundName.MaxLength - Me.txtPlanAndFundName.Text.Length
        Dim text As String = "计划、基金名称和编号：（限输入" & nlength.ToString & "字）"
        Me.Label22.Text = text
        ' Fills the host container, so the control resizes with whatever panel it is placed in.
        Me.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' 初始化界面文本框
    ''' </summary>
    Private Sub init()
        ' A single Try covers every read, so the first exception stops the load. Every assignment
        ' after the failing call keeps its old value, and the only sign of the failure is the
        ' message box.
        Try
            ' Fills the shared g_ProjectBasicInfo from the named bookmarks before any control is
            ' touched. The text boxes below are then copied from this object, so any other code
            ' that reads g_ProjectBasicInfo sees the same loaded values.
            g_ProjectBasicInfo.ChName = GetBookmarkContent("项目名称中文名")
            g_ProjectBasicInfo.EnName = GetBookmarkContent("项目名称英文名")
            g_ProjectBasicInfo.SubHeading = GetBookmarkContent("主题词")
            g_ProjectBasicInfo.RecommendNo = GetBookmarkContent("推荐号")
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
            g_ProjectBasicInfo.Warrant = GetBookmarkContent("授权")
            g_ProjectBasicInfo.StartTime = GetBookmarkContent("起始")
            g_ProjectBasicInfo.Complete = GetBookmarkContent("完成")
            g_ProjectBasicInfo.PropertyRight = GetBookmarkContent("授权的其他知识产权")
            g_ProjectBasicInfo.CountryReviewGroup = GetBookmarkContent("国家奖学科评审组")

            ' The code labels are read straight from their own bookmarks and not kept in
            ' g_ProjectBasicInfo. Check and InsertToWord read these labels back.
            ' lblSecrecyLevelCode in particular decides whether the secrecy term, date and review
            ' body are required and written.
            lblRecUnitCode.Text = GetBookmarkContent("学校代码")
            lblReviewGroup.Text = GetBookmarkContent("学科评审组代码")
            lblPublishCode.Text = GetBookmarkContent("项目名称可否公布代码")
            lblSourceCode.Text = GetBookmarkContent("任务来源代码")
            lblIndustryCode.Text = GetBookmarkContent("所属国民经济行业代码")
            lblSecrecyLevelCode.Text = GetBookmarkContent("项目密级代码")
            lblCountryReviewGroup.Text = GetBookmarkContent("国家奖学科评审组代码")
            lblAwardClsCode.Text = GetBookmarkContent("奖励类别代码")

            '初始化保密期限
            Dim term As Decimal
            ' Text that is not a decimal number, or is empty, leaves the spinner at 0. Check then
            ' rejects that value unless the secrecy-level code is "9". A parsed value is first
            ' clamped into the spinner's Minimum to Maximum range and then rounded by CInt. For
            ' example, "3.6" becomes 4 and a value above Maximum becomes Maximum.
            If Not IsEmpty(g_ProjectBasicInfo.SecrecyTerm) AndAlso Decimal.TryParse(g_ProjectBasicInfo.SecrecyTerm, term) Then
                nudSecrecyTerm.Value = CInt(Math.Max(nudSecrecyTerm.Minimum, Math.Min(nudSecrecyTerm.Maximum, term)))
            Else
                nudSecrecyTerm.Value = 0
            End If

            ' Assigning Text here raises TextChanged on the boxes that have handlers. The six
            ' byte-limited boxes are trimmed to MaxLength, and Label22 is refreshed when the plan
            ' and fund name changes.
            txtChineseName.Text = g_ProjectBasicInfo.ChName
            txtEnglishName.Text = g_ProjectBasicInfo.EnName
            txtSubHeading.Text = g_ProjectBasicInfo.SubHeading
            txtRecNo.Text = g_ProjectBasicInfo.RecommendNo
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
            txtCountryReviewGroup.Text = g_ProjectBasicInfo.CountryReviewGroup
            txtIndustry.Text = g_ProjectBasicInfo.Industry
            txtSource.Text = g_ProjectBasicInfo.Source
            txtSecReviewMechanism.Text = g_ProjectBasicInfo.SecReviewMechanism
            txtTechnicalField.Text = g_ProjectBasicInfo.TechnicalField
            txtPlanAndFundName.Text = g_ProjectBasicInfo.PlanAndFundName
            txtWarrant.Text = g_ProjectBasicInfo.Warrant
            txtStartTime.Text = g_ProjectBasicInfo.StartTime
            txtComplete.Text = g_ProjectBasicInfo.Complete
            txtPropertyRight.Text = g_ProjectBasicInfo.PropertyRight
            '奖励类别
            txtAwardCls.Text = GetBookmarkContent("奖励类别")
            ' Seeds the shared multi-choice string with the loaded task source. txtSource_Click
            ' splits this value to tick matching nodes in g_tvCode. Because Cancel calls init
            ' again, after a save this string reflects the text that was just written.
            g_multipleChooseStr = g_ProjectBasicInfo.Source

            '所获标准 国际标准/国家标准/行业标准/地方标准/企业标准/其他标准
            txtInternationalStandard.Text = GetBookmarkContent("国际标准")
            txtNationalStandard.Text = GetBookmarkContent("国家标准")
            txtOccupationStandard.Text = GetBookmarkContent("行业标准")
            txtLocalStandard.Text = GetBookmarkContent("地方标准")
            txtEnterpriseStandard.Text = GetBookmarkContent("企业标准")
            txtOtherPropertyRights.Text = GetBookmarkContent("其他知识产权")
        Catch ex As Exception
            ' Shows only the exception message. The control stays in whatever partly loaded state
            ' the failing read left it.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 判断控件里的值是否输入正确
    ''' </summary>
    Private Function Check() As Boolean
        ' Each check shows one message, moves focus to the offending field and returns at once, so
        ' only the first problem is reported per call. Only the first four checks trim the text
        ' before IsEmpty. The later ones pass the text as it stands.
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

        ' The recommending unit is normally filled from the code list via txtRecUnit_GotFocus, so
        ' this checks the name box. The code label lblRecUnitCode is not checked.
        If IsEmpty(txtRecUnit.Text) Then
            MsgBox("推荐单位 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtRecUnit.Focus()
            Return False
        End If

        ' The recommendation time is optional. When present it must pass IsDate, which uses the
        ' current culture's date parsing, so "2014-01-01" is accepted.
        If Not IsEmpty(txtRecTime.Text) Then
            If Not IsDate(txtRecTime.Text) Then
                MsgBox("推荐时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                txtRecTime.Focus()
                Return False
            End If
        End If

        ' These fields are filled from the code list, so only the presence of their text is
        ' checked. The code labels beside them are not checked.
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

        ' A secrecy-level code of exactly "9" waives the term. Any other code, including an empty
        ' label, requires a nonzero spinner value.
        If Not lblSecrecyLevelCode.Text.Equals("9") Then
            If nudSecrecyTerm.Value = 0 Then
                MsgBox("保密期限 不能为0年", MsgBoxStyle.OkOnly, "提示")
                nudSecrecyTerm.Focus()
                Return False
            End If
        End If

        ' The secrecy date is checked whenever it is filled, even when the code is "9" and
        ' InsertToWord will later write it as empty.
        If Not IsEmpty(txtSecretDate.Text) Then
            If Not IsDate(txtSecretDate.Text) Then
                MsgBox("定密日期 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                txtSecretDate.Focus()
                Return False
            End If
        End If

        ' Only the first subject is required. The second subject and both code boxes are left
        ' unchecked.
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

        If IsEmpty(txtCountryReviewGroup.Text) Then
            MsgBox("国家奖学科评审组 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtCountryReviewGroup.Focus()
            Return False
        End If

        If IsEmpty(txtIndustry.Text) Then
            MsgBox("所属国民经济行业 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtIndustry.Focus()
            Return False
        End If

        If IsEmpty(txtAwardCls.Text) Then
            MsgBox("奖励类别 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtAwardCls.Focus()
            Return False
        End If

        If IsEmpty(txtSource.Text) Then
            MsgBox("任务来源 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtSource.Focus()
            Return False
        End If

        ' The start and completion dates are each optional but must parse when present. The
        ' ordering test below relies on both having passed these checks.
        If Not IsEmpty(txtStartTime.Text) Then
            If Not IsDate(txtStartTime.Text) Then
                MsgBox("起始时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                txtStartTime.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(txtComplete.Text) Then
            If Not IsDate(txtComplete.Text) Then
                MsgBox("完成时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                txtComplete.Focus()
                Return False
            End If
        End If

        ' And evaluates both sides, unlike AndAlso, which is harmless here. Date.Parse cannot fail
        ' at this point because both texts passed IsDate above. For example, a start of 2014-05-01
        ' against a completion of 2014-01-01 is rejected, while equal dates pass.
        If Not IsEmpty(txtStartTime.Text) And Not IsEmpty(txtComplete.Text) Then
            If Date.Parse(txtStartTime.Text) > Date.Parse(txtComplete.Text) Then
                MsgBox("起始时间大于完成时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                txtStartTime.Focus()
                Return False
            End If
        End If

        ' Reached only when every check above has passed.
        Return True
    End Function

    ''' <summary>
    ''' 将项目基本信息输入到word里
    ''' </summary>
    Private Sub InsertToWord()
        '中英文名称
        InputDocByBookmark("项目名称中文名", Trim(txtChineseName.Text))
        ' The Chinese name feeds two bookmarks, so both places in the document carry the same
        ' trimmed text. Only the four fields that Check trims are trimmed here as well.
        InputDocByBookmark("项目名称", Trim(txtChineseName.Text))
        InputDocByBookmark("项目名称英文名", Trim(txtEnglishName.Text))
        '主题词
        InputDocByBookmark("主题词", Trim(txtSubHeading.Text))
        '推荐/登记
        InputDocByBookmark("推荐号", Trim(txtRecNo.Text))
        ' From here on the text is written as typed, untrimmed, matching the untrimmed checks in
        ' Check.
        InputDocByBookmark("推荐单位", txtRecUnit.Text)
        InputDocByBookmark("推荐时间", txtRecTime.Text)
        '项目样式
        InputDocByBookmark("项目名称可否公布", txtPublish.Text)
        InputDocByBookmark("项目密级", txtSecrecyLevel.Text)

        '学科分类/代码
        InputDocByBookmark("学科分类名称1", txtSubject1.Text)
        ' The first subject name and code are each duplicated into a second bookmark, just as the
        ' Chinese name is above.
        InputDocByBookmark("学科名称", txtSubject1.Text)
        InputDocByBookmark("学科分类代码1", txtCode1.Text)
        InputDocByBookmark("学科代码", txtCode1.Text)
        '学科评审组/代码
        InputDocByBookmark("学科评审组", txtReviewGroup.Text)
        ' The review-group code comes from the label that the code list filled, not from the text
        ' box.
        InputDocByBookmark("学科评审组代码", lblReviewGroup.Text)
        InputDocByBookmark("学科评审组名称", txtReviewGroup.Text)
        InputDocByBookmark("国家奖学科评审组", txtCountryReviewGroup.Text)
        '所属国民经济行业
        InputDocByBookmark("所属国民经济行业", txtIndustry.Text)
        '任务来源
        InputDocByBookmark("任务来源", txtSource.Text)
        '奖励类别
        InputDocByBookmark("奖励类别", txtAwardCls.Text)

        '代码
        InputDocByBookmark("学校代码", lblRecUnitCode.Text)
        InputDocByBookmark("项目名称可否公布代码", lblPublishCode.Text)
        InputDocByBookmark("项目密级代码", lblSecrecyLevelCode.Text)
        InputDocByBookmark("所属国民经济行业代码", lblIndustryCode.Text)
        InputDocByBookmark("任务来源代码", lblSourceCode.Text)
        InputDocByBookmark("国家奖学科评审组代码", lblCountryReviewGroup.Text)
        InputDocByBookmark("奖励类别代码", lblAwardClsCode.Text)

        '学科分类名称2代码
        InputDocByBookmark("学科分类名称2", txtSubject2.Text)
        InputDocByBookmark("学科分类代码2", txtCode2.Text)

        InputDocByBookmark("所属科学技术领域", txtTechnicalField.Text)
        InputDocByBookmark("具体计划、基金的名称和编号", txtPlanAndFundName.Text)
        InputDocByBookmark("授权", txtWarrant.Text)
        ' The dates are written as typed. Check has only ensured they parse, so their format is
        ' not normalised.
        InputDocByBookmark("起始", txtStartTime.Text)
        InputDocByBookmark("完成", txtComplete.Text)
        ' The total is written from the box text, which computeProjectRight set when focus last
        ' left the breakdown boxes.
        InputDocByBookmark("授权的其他知识产权", txtPropertyRight.Text)

        ' With code "9" the three secrecy bookmarks are overwritten with empty strings instead of
        ' being skipped, so values saved under an earlier secrecy level do not remain in the
        ' document.
        If Not lblSecrecyLevelCode.Text.Equals("9") Then
            InputDocByBookmark("定密日期", txtSecretDate.Text)
            ' The spinner's Decimal value is passed directly. Any conversion to text is up to
            ' InputDocByBookmark.
            InputDocByBookmark("保密期限", nudSecrecyTerm.Value)
            InputDocByBookmark("定密审查机构", txtSecReviewMechanism.Text)
        Else
            InputDocByBookmark("定密日期", "")
            InputDocByBookmark("保密期限", "")
            InputDocByBookmark("定密审查机构", "")
        End If

        '所获标准 国际标准/国家标准/行业标准/地方标准/企业标准/其他标准
        InputDocByBookmark("国际标准", txtInternationalStandard.Text)
        InputDocByBookmark("国家标准", txtNationalStandard.Text)
        InputDocByBookmark("行业标准", txtOccupationStandard.Text)
        InputDocByBookmark("地方标准", txtLocalStandard.Text)
        InputDocByBookmark("企业标准", txtEnterpriseStandard.Text)
        InputDocByBookmark("其他知识产权", txtOtherPropertyRights.Text)
    End Sub

    ''' <summary>
    ''' 保存项目基本信息
    ''' </summary>
    Public Function Save() As Boolean Implements IUserControl.Save
        ' The order is validate, write, then reload. Cancel disables the panel and runs init,
        ' which reads the bookmarks back, so the form then shows what was actually written. When
        ' Check fails, nothing is written and the controls stay enabled for correction.
        If Check() Then
            InsertToWord()
            Cancel()
            Save = True
        Else
            Save = False
        End If
    End Function

    Public Sub Edit() Implements IUserControl.Edit
        ' Enables every control in the layout panel, then replaces the current entry of the shared
        ' state table with the state returned by EditClick. That entry is indexed by
        ' _CurrentUCIndex, which this class does not set.
        SetCtrlEnabled(TableLayoutPanel1, True)
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()
    End Sub

    '取消
    Public Sub Cancel() Implements IUserControl.Cancel
        ' Disables the inputs first, then reloads every field from the bookmarks. Unsaved edits
        ' are discarded because init overwrites all boxes, labels and the spinner.
        SetCtrlEnabled(TableLayoutPanel1, False)
        init()
    End Sub

    ''' <summary>
    ''' Code fields set the selected control and its code label, then open the code list using the
    ''' node key held in the box's Tag.
    ''' </summary>
    Private Sub txtRecUnit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecUnit.GotFocus
        Call UtilsModule.SetSelectedCtrl(txtRecUnit, lblRecUnitCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim strTag As String = txtRecUnit.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtSubject1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject1.GotFocus
        ' The subject pair routes the chosen code into the txtCode1 text box rather than a label,
        ' and passes True as the last getNode argument, as txtSource does.
        Call UtilsModule.SetSelectedCtrl(txtSubject1, txtCode1, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim strTag As String = txtSubject1.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, True)
    End Sub

    Private Sub txtSubject2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject2.GotFocus
        ' The chosen code goes to txtCode2, which pairs with the second subject box.
        Call UtilsModule.SetSelectedCtrl(txtSubject2, txtCode2, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim strTag As String = txtSubject1.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, True)
    End Sub

    Private Sub txtPublish_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPublish.GotFocus
        Call UtilsModule.SetSelectedCtrl(txtPublish, lblPublishCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim strTag As String = txtPublish.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtSecrecyLevel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecrecyLevel.GotFocus
        Call UtilsModule.SetSelectedCtrl(txtSecrecyLevel, lblSecrecyLevelCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim strTag As String = txtSecrecyLevel.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    ''' <summary>
    ''' The plain fields use Click rather than GotFocus. Tabbing into them leaves the previous hint
    ''' and the previous selected control unchanged until the box is clicked.
    ''' </summary>
    Private Sub txtSecretDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecretDate.Click
        ' Plain fields pass Nothing for control and label, then show only a filling hint.
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtSecReviewMechanism_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecReviewMechanism.Click
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指有权审定批准项目密级的上级主管部门。－般不超过20个字。"
    End Sub

    Private Sub txtReviewGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReviewGroup.GotFocus
        Call UtilsModule.SetSelectedCtrl(txtReviewGroup, lblReviewGroup, False, g_tvCode)
        ' The review-group hint only points to the external filling instructions.
        g_lblHint.Text = "参看推荐书填写说明。"
        Dim strTag As String = txtReviewGroup.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    ''' <summary>
    ''' Unlike the other code fields, this handler leaves the hint text unchanged.
    ''' </summary>
    Private Sub txtCountryReviewGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCountryReviewGroup.GotFocus
        ' Despite the _Click name, this handler is wired to GotFocus, so both mouse and keyboard
        ' focus open the code list.
        Call UtilsModule.SetSelectedCtrl(txtCountryReviewGroup, lblCountryReviewGroup, False, g_tvCode)
        Dim strTag As String = txtCountryReviewGroup.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtIndustry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIndustry.GotFocus
        Call UtilsModule.SetSelectedCtrl(txtIndustry, lblIndustryCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边字母为代码，对应汉字为填写内容），鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim strTag As String = txtIndustry.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtAwardCls_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAwardCls.GotFocus
        Call UtilsModule.SetSelectedCtrl(txtAwardCls, lblAwardClsCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。查看填写说明。"
        Dim strTag As String = txtAwardCls.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtTechnicalField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTechnicalField.Click
        ' Passes the box but no code label, and does not call getNode.
        Call UtilsModule.SetSelectedCtrl(txtTechnicalField, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过50个字。"
    End Sub

    Private Sub txtSource_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSource.Click
        ' Moves the caret to the start of the text on each click.
        txtSource.SelectionStart = 0
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。A1、国家科技攻关计划，" &
                         "A2、863计划，A3、973计划，A4、其他计划；B.部委计划；C.省、市、自治区计划；D1、国家自然科学基金，D2、其他基金；E.企业；F.国际合作；" &
                         "G.非职务； H.自选；I.其他； -般不超过200个字符。"

        ' Unlike the other code fields, this one passes True to both calls.
        Call UtilsModule.SetSelectedCtrl(txtSource, lblSourceCode, True, g_tvCode)
        ' The node key comes from the box's Tag. When Tag is not a string, the assignment converts
        ' it implicitly.
        Dim strAIM As String = txtSource.Tag
        Call UtilsModule.getNode(strAIM, g_tvCode, Nothing, True)

        ' Ticks the code tree to match the stored choices. This runs after getNode, so it acts on
        ' the nodes getNode leaves in g_tvCode. Entries are split on the ASCII semicolon and must
        ' match node text exactly.
        If g_multipleChooseStr <> "" Then
            ' For example, "A1;B" gives two entries. Entries are not trimmed, so "A1; B" gives "
            ' B", which matches no node text.
            Dim CHOOSE_MS() As String = g_multipleChooseStr.Split(";"c)
            ' Only top-level nodes and their direct children are visited. Deeper nodes are never
            ' compared or ticked.
            For Each myNode As TreeNode In g_tvCode.Nodes
                ' The count is kept per top-level node across all entries, not per entry.
                Dim num As Integer = 0

                For Each str1 As String In CHOOSE_MS
                    If myNode.Nodes.Count > 0 Then
                        For Each childNode As TreeNode In myNode.Nodes
                            ' For example, a parent with three children and the entries matching
                            ' two of them is expanded but stays unticked. When all three match,
                            ' the parent is ticked.
                            If str1.Equals(childNode.Text) Then
                                childNode.Checked = True
                                num += 1
                            End If
                        Next
                        ' A parent is expanded as soon as any of its children matches.
                        If num > 0 Then
                            myNode.Expand()
                        End If
                        ' The parent is ticked once the matched count reaches its number of
                        ' children. This check runs after each entry, so it can happen part way
                        ' through the list.
                        If num = myNode.Nodes.Count Then
                            ' Setting Checked through code raises the tree's BeforeCheck and
                            ' AfterCheck events, so any handlers attached to g_tvCode run for each
                            ' tick made here.
                            myNode.Checked = True
                        End If

                    Else
                        ' A top-level node with no children is matched by its own text.
                        If str1.Equals(myNode.Text) Then
                            ' Ticks left by earlier clicks are not cleared here. This loop only
                            ' sets Checked to True.
                            myNode.Checked = True
                        End If
                    End If

                Next

            Next
        End If

    End Sub

    Private Sub txtPlanAndFundName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.Click
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The 300-character limit in this hint is tracked live by Label22 through the KeyUp and
        ' TextChanged handlers below.
        g_lblHint.Text = "指任务来源中的各类研究开发项目列入计划、基金的名称和编号。要求不超过300 个汉字。"
    End Sub

    Private Sub txtWarrant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWarrant.Click
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The count typed here is filtered to digits by txtWarrant_KeyPress.
        g_lblHint.Text = "指直接支持该项目发明成立的已授权发明专利数。列入计数的专利应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
    End Sub

    Private Sub txtApply_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' No Handles clause is attached, so this runs only if it is wired up elsewhere.
        g_lblHint.Text = "申请"
    End Sub

    Private Sub txtStartTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStartTime.Click
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtPropertyRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPropertyRight.Click
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的除发明专利外其他授权的知识产权数，如授权的软件著作权、集成电路布图设计权、植物新品种权等等。列入计数的知识产权应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
        ' Opens the breakdown panel. computeProjectRight hides it again once focus has left all
        ' six part boxes.
        pnlStandard.Show()
    End Sub

    Private Sub txtComplete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComplete.Click
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub


    ''' <summary>
    ''' This section is a fixed set of fields. Add reports success without making a change, and the
    ''' other list operations do nothing.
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

    ''' <summary>
    ''' Reports zero rows for this section.
    ''' </summary>
    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        Return 0
    End Function

    Private Sub nudSecrecyTerm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudSecrecyTerm.Click
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The hint's 100-year limit is text only. The spinner's own Minimum and Maximum bound the
        ' value, and init clamps loaded values to them.
        g_lblHint.Text = "指定密审查机构批准的保密年限（填写整数年限），最高保密年限100年"
    End Sub

    Private Sub txtWarrant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWarrant.KeyPress
        ' The breakdown boxes and this one share the same integer check with argument 10.
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    ''' <summary>
    ''' The total box takes no typed digits. Backspace clears the total together with all six parts
    ''' so they stay consistent, and every other key is swallowed.
    ''' </summary>
    Private Sub txtPropertyRight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPropertyRight.KeyPress
        ' ChrW(Keys.Back) is the backspace character, code 8. Clearing all seven boxes together
        ' keeps the total equal to the sum of the parts. For example, after a backspace, leaving
        ' the total while no part has focus writes 0 back, since every part is then empty.
        If e.KeyChar = ChrW(Keys.Back) Then
            txtPropertyRight.Text = ""
            txtInternationalStandard.Text = ""
            txtNationalStandard.Text = ""
            txtOccupationStandard.Text = ""
            txtOtherPropertyRights.Text = ""
            txtLocalStandard.Text = ""
            txtEnterpriseStandard.Text = ""
        Else
            ' Handled suppresses every other typed character, so the total can change only through
            ' backspace or computeProjectRight.
            e.Handled = True
        End If

    End Sub

    Private Sub txtPlanAndFundName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPlanAndFundName.KeyUp
        ' Shows the characters left. For example, with MaxLength 300 and 120 typed, the label
        ' reads 180. MaxLength counts characters, not bytes.
        Dim number As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        ' Builds the same label text as the constructor and TextChanged do. All three must change
        ' together if the wording changes.
        Dim str As String = "计划、基金名称和编号：（限输入" + number.ToString + "字）"
        Label22.Text = str
    End Sub

    ''' <summary>
    ''' Same update as on KeyUp, so pasted or program-set text also refreshes the count.
    ''' </summary>
    Private Sub txtPlanAndFundName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.TextChanged
        Dim number As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim str As String = "计划、基金名称和编号：（限输入" + number.ToString + "字）"
        Label22.Text = str
    End Sub

    Private Sub txtInternationalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInternationalStandard.KeyPress
        ' Each breakdown box gets the same key filter, which keeps its text numeric for the CLng
        ' calls in computeProjectRight.
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtNationalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNationalStandard.KeyPress
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtOccupationStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOccupationStandard.KeyPress
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtLocalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLocalStandard.KeyPress
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtEnterpriseStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterpriseStandard.KeyPress
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtOtherPropertyRights_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOtherPropertyRights.KeyPress
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtPropertyRight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPropertyRight.LostFocus
        ' Leaving the total also triggers a recompute. The total is rewritten from the parts
        ' whenever none of them holds focus.
        Call computeProjectRight()
    End Sub

    Private Sub txtOccupationStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOccupationStandard.LostFocus
        Call computeProjectRight()
    End Sub

    Private Sub txtNationalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNationalStandard.LostFocus
        Call computeProjectRight()
    End Sub

    Private Sub txtInternationalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInternationalStandard.LostFocus
        Call computeProjectRight()
    End Sub

    Private Sub txtLocalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLocalStandard.LostFocus
        Call computeProjectRight()
    End Sub

    Private Sub txtEnterpriseStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEnterpriseStandard.LostFocus
        Call computeProjectRight()
    End Sub

    Private Sub txtOtherPropertyRights_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherPropertyRights.LostFocus
        Call computeProjectRight()
    End Sub

    ''' <summary>
    ''' Recomputes the total only when none of the six breakdown boxes has focus, so moving between
    ''' them keeps the panel open. Once focus is elsewhere, the sum is written to txtPropertyRight
    ''' and the panel is hidden.
    ''' </summary>
    Private Sub computeProjectRight()
        ' The six ContainsFocus tests are combined with And, so all of them are evaluated. Any one
        ' part holding focus skips the recompute and leaves the panel open.
        If txtInternationalStandard.ContainsFocus = False And txtNationalStandard.ContainsFocus = False And txtOccupationStandard.ContainsFocus = False And _
        txtLocalStandard.ContainsFocus = False And txtEnterpriseStandard.ContainsFocus = False And txtOtherPropertyRights.ContainsFocus = False Then

            ' The texts are read after the focus test, so the values used are whatever the parts
            ' hold at the moment focus leaves them.
            Dim international, national, occupation, local, enterprise, otherPropertyRights As String
            international = txtInternationalStandard.Text
            national = txtNationalStandard.Text
            occupation = txtOccupationStandard.Text
            local = txtLocalStandard.Text
            enterprise = txtEnterpriseStandard.Text
            otherPropertyRights = txtOtherPropertyRights.Text
            ' A Long keeps the sum exact for the digit counts the key filter permits in each part.
            Dim sum As Long = 0
            ' A box for which IsEmpty holds adds nothing. For example, 2, 0, empty, 1, empty and 3
            ' give a total of 6.
            If Not IsEmpty(international) Then
                ' CLng throws on text that is not a number, so the six boxes must hold whole numbers
                ' when focus leaves them. A Long holds the ten digits the key filter allows.
                sum += CLng(international)
            End If

            If Not IsEmpty(national) Then
                sum += CLng(national)
            End If

            If Not IsEmpty(occupation) Then
                sum += CLng(occupation)
            End If

            If Not IsEmpty(local) Then
                sum += CLng(local)
            End If

            If Not IsEmpty(enterprise) Then
                sum += CLng(enterprise)
            End If

            If Not IsEmpty(otherPropertyRights) Then
                sum += CLng(otherPropertyRights)
            End If

            ' The Long sum becomes the box text by implicit conversion. This handler is the
            ' only place in this class that writes a non-empty total.
            txtPropertyRight.Text = sum
            ' Hiding the panel pairs with pnlStandard.Show in txtPropertyRight_Click. The panel is
            ' shown only there and hidden only here.
            pnlStandard.Hide()
        End If
    End Sub

    Private Sub txtChineseName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChineseName.KeyPress
        ' These text fields are limited at typing time here and trimmed again in their TextChanged
        ' handlers.
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtEnglishName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnglishName.KeyPress
        ' Same byte limit at typing time as the Chinese name. The TextChanged handler below trims
        ' pasted text as well.
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtSubHeading_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSubHeading.KeyPress
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtRecNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecNo.KeyPress
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtSecReviewMechanism_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSecReviewMechanism.KeyPress
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtTechnicalField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTechnicalField.KeyPress
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtRecTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecTime.KeyPress
        ' Only Enter is blocked in the date boxes, and every other key reaches the box.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSecretDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSecretDate.KeyPress
        ' Blocking Enter keeps the key from reaching the box. The date text itself is validated
        ' only in Check.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtStartTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStartTime.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtComplete_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComplete.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub


    Private Sub txtChineseName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChineseName.TextChanged
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        ' Writing back to Text raises TextChanged again for this box. bSubstring must return its
        ' input unchanged once it is within MaxLength, or the handler keeps re-entering. Setting
        ' Text also moves the caret to the start.
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub

    ''' <summary>
    ''' Same trim-on-change as the Chinese name, applied to the English name using its own
    ''' MaxLength.
    ''' </summary>
    Private Sub txtEnglishName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEnglishName.TextChanged
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub

    Private Sub txtSubHeading_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubHeading.TextChanged
        ' Same as above. Each of these six handlers trims its own box, cast from sender, to that
        ' box's MaxLength.
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub

    Private Sub txtRecNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecNo.TextChanged
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub

    Private Sub txtSecReviewMechanism_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecReviewMechanism.TextChanged
        ' The secrecy review body is trimmed to MaxLength here. The 20-character guidance in its
        ' hint is text only.
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub

    Private Sub txtTechnicalField_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTechnicalField.TextChanged
        ' The technical field is trimmed to MaxLength. The 50-character guidance in its hint is
        ' not enforced separately.
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub


End Class

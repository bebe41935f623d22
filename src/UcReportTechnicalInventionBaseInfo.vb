Partial Public Class UcReportTechnicalInventionBaseInfo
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
        ' This runs after init so the count reflects the plan and fund name just loaded. For
        ' example, a MaxLength of 300 with 40 characters loaded shows 260. The TextChanged handler
        ' updates the same label, but it does not fire when the loaded text equals the current
        ' text, so this direct update covers that case.
        Dim nlength As Integer = Me.txtPlanAndFundName.MaxLength - Me.txtPlanAndFundName.Text.Length
        ' The same label wording is built here, in txtPlanAndFundName_KeyUp and in
        ' txtPlanAndFundName_TextChanged, so a change to the text must be made in all three
        ' places.
        Dim text As String = "计划、基金名称和编号：（限输入" & nlength.ToString & "字）"
        Me.Label22.Text = text
        ' Fill docks the panel to its container so it resizes with whatever hosts it.
        Me.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' 初始化界面文本框
    ''' </summary>
    Private Sub init()
        ' Every step runs inside one Try, so the first exception skips all later reads and
        ' assignments. Fields set before it keep their new values, the rest keep what they held
        ' before, and the user sees only the exception message. Both the constructor and Cancel
        ' call this method.
        Try
            ' All document values are gathered into the shared g_ProjectBasicInfo before any text
            ' box is touched. The text boxes are then filled from that object, not from the
            ' bookmarks directly.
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

            ' The code labels skip g_ProjectBasicInfo and take their bookmark values directly.
            ' InsertToWord writes the same labels back under the same bookmark names, and
            ' lblSecrecyLevelCode also decides the secrecy branches in Check and InsertToWord.
            lblRecUnitCode.Text = GetBookmarkContent("学校代码")
            lblReviewGroup.Text = GetBookmarkContent("学科评审组代码")
            lblPublishCode.Text = GetBookmarkContent("项目名称可否公布代码")
            lblSourceCode.Text = GetBookmarkContent("任务来源代码")
            lblIndustryCode.Text = GetBookmarkContent("所属国民经济行业代码")
            lblSecrecyLevelCode.Text = GetBookmarkContent("项目密级代码")
            lblCountryReviewGroup.Text = GetBookmarkContent("国家奖学科评审组代码")

            '初始化保密期限
            Dim term As Decimal
            ' TryParse rejects non-numeric text, the value is clamped to the control's range, and
            ' CInt then rounds halves to even. For example, "12" gives 12, "2.5" gives 2, "3.5"
            ' gives 4, and a value above Maximum gives Maximum. Empty text or "abc" falls through
            ' to 0 below.
            If Not IsEmpty(g_ProjectBasicInfo.SecrecyTerm) AndAlso Decimal.TryParse(g_ProjectBasicInfo.SecrecyTerm, term) Then
                nudSecrecyTerm.Value = CInt(Math.Max(nudSecrecyTerm.Minimum, Math.Min(nudSecrecyTerm.Maximum, term)))
            Else
                ' Zero must lie between the control's Minimum and Maximum, because setting Value
                ' outside that range throws and the Catch would then skip every step after this
                ' one.
                nudSecrecyTerm.Value = 0
            End If

            ' Setting Text raises TextChanged, so the name, subheading, record number, review
            ' mechanism and technical field boxes are cut by bSubstring as they load, and
            ' txtPlanAndFundName refreshes Label22.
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
            ' txtSource_Click later splits this string on ";" to tick matching code tree nodes, so
            ' it starts out as the task source held in the document.
            g_multipleChooseStr = g_ProjectBasicInfo.Source

            '所获标准 国际标准/国家标准/行业标准/地方标准/企业标准/其他标准
            txtInternationalStandard.Text = GetBookmarkContent("国际标准")
            txtNationalStandard.Text = GetBookmarkContent("国家标准")
            txtOccupationStandard.Text = GetBookmarkContent("行业标准")
            txtLocalStandard.Text = GetBookmarkContent("地方标准")
            txtEnterpriseStandard.Text = GetBookmarkContent("企业标准")
            txtOtherPropertyRights.Text = GetBookmarkContent("其他知识产权")
        Catch ex As Exception
            ' The error is shown and init returns normally, so callers carry on as if loading had
            ' finished.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 判断控件里的值是否输入正确
    ''' </summary>
    Private Function Check() As Boolean
        ' Checks run top to bottom and stop at the first failure, which shows one message, moves
        ' focus to the offending control and returns False. Only one problem is reported per call.
        ' The first four required fields are trimmed before the empty test.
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

        ' From here on the text is tested without Trim, so whether whitespace-only input counts as
        ' empty depends on IsEmpty alone.
        If IsEmpty(txtRecUnit.Text) Then
            MsgBox("推荐单位 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtRecUnit.Focus()
            Return False
        End If

        ' Dates are optional: empty text passes, and non-empty text must satisfy IsDate, which
        ' parses using the current culture. For example, "2014-01-01" passes and "2014-13-01" is
        ' rejected.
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
        ' The secrecy level text is required, but it is the code label, not this text, that drives
        ' the term check just below.
        If IsEmpty(txtSecrecyLevel.Text) Then
            MsgBox("项目密级 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtSecrecyLevel.Focus()
            Return False
        End If

        ' A term of zero years is rejected unless the secrecy-level code label holds exactly "9",
        ' compared as an exact string. For "9", InsertToWord blanks the three secrecy bookmarks
        ' instead.
        If Not lblSecrecyLevelCode.Text.Equals("9") Then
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

        ' Only the first subject is required. The second subject, both code boxes, technical
        ' field, plan and fund name, warrant and property counts are not validated here.
        If IsEmpty(txtSubject1.Text) Then
            MsgBox("学科1 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtSubject1.Focus()
            Return False
        End If

        ' The review group, the national review group, the industry and the task source are all
        ' required in turn.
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

        If IsEmpty(txtSource.Text) Then
            MsgBox("任务来源 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtSource.Focus()
            Return False
        End If

        ' Start and completion dates are each checked for format before they are compared with
        ' each other.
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

        ' Any non-empty date here has already passed IsDate above, so Date.Parse gets parseable
        ' text. Equal dates pass. A start of 2014-03-01 with completion 2014-01-01 fails and moves
        ' focus to the start date.
        If Not IsEmpty(txtStartTime.Text) And Not IsEmpty(txtComplete.Text) Then
            If Date.Parse(txtStartTime.Text) > Date.Parse(txtComplete.Text) Then
                MsgBox("起始时间大于完成时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                txtStartTime.Focus()
                Return False
            End If
        End If

        ' Reaching this line means every rule above passed.
        Return True
    End Function

    ''' <summary>
    ''' 将项目基本信息输入到word里
    ''' </summary>
    Private Sub InsertToWord()
        '中英文名称
        InputDocByBookmark("项目名称中文名", Trim(txtChineseName.Text))
        ' The Chinese name goes under two bookmark names, so both places in the document get the
        ' same trimmed value. Only these first four fields are trimmed; the rest are written as
        ' their controls hold them.
        InputDocByBookmark("项目名称", Trim(txtChineseName.Text))
        InputDocByBookmark("项目名称英文名", Trim(txtEnglishName.Text))
        '主题词
        InputDocByBookmark("主题词", Trim(txtSubHeading.Text))
        '推荐/登记
        InputDocByBookmark("推荐号", Trim(txtRecNo.Text))
        ' Unit, date, publish and secrecy texts are written untrimmed, exactly as typed or loaded.
        InputDocByBookmark("推荐单位", txtRecUnit.Text)
        InputDocByBookmark("推荐时间", txtRecTime.Text)
        '项目样式
        InputDocByBookmark("项目名称可否公布", txtPublish.Text)
        InputDocByBookmark("项目密级", txtSecrecyLevel.Text)

        '学科分类/代码
        InputDocByBookmark("学科分类名称1", txtSubject1.Text)
        ' The first subject and its code are written under both numbered and unnumbered names, and
        ' the review group name likewise under two names, so each copy stays identical in the
        ' document.
        InputDocByBookmark("学科名称", txtSubject1.Text)
        InputDocByBookmark("学科分类代码1", txtCode1.Text)
        InputDocByBookmark("学科代码", txtCode1.Text)
        '学科评审组/代码
        InputDocByBookmark("学科评审组", txtReviewGroup.Text)
        InputDocByBookmark("学科评审组代码", lblReviewGroup.Text)
        InputDocByBookmark("学科评审组名称", txtReviewGroup.Text)
        ' The national review group name is written here, and its code goes out with the other
        ' code labels below.
        InputDocByBookmark("国家奖学科评审组", txtCountryReviewGroup.Text)
        '所属国民经济行业
        InputDocByBookmark("所属国民经济行业", txtIndustry.Text)
        '任务来源
        InputDocByBookmark("任务来源", txtSource.Text)

        '代码
        InputDocByBookmark("学校代码", lblRecUnitCode.Text)
        ' Code labels are written exactly as they stand, so each name and its code reach the
        ' document from separate controls that must be kept in step.
        InputDocByBookmark("项目名称可否公布代码", lblPublishCode.Text)
        InputDocByBookmark("项目密级代码", lblSecrecyLevelCode.Text)
        InputDocByBookmark("所属国民经济行业代码", lblIndustryCode.Text)
        InputDocByBookmark("任务来源代码", lblSourceCode.Text)
        InputDocByBookmark("国家奖学科评审组代码", lblCountryReviewGroup.Text)

        '学科分类名称2代码
        InputDocByBookmark("学科分类名称2", txtSubject2.Text)
        ' The second subject pair is written without being validated, so empty values overwrite
        ' whatever the bookmarks held.
        InputDocByBookmark("学科分类代码2", txtCode2.Text)

        InputDocByBookmark("所属科学技术领域", txtTechnicalField.Text)
        InputDocByBookmark("具体计划、基金的名称和编号", txtPlanAndFundName.Text)
        InputDocByBookmark("授权", txtWarrant.Text)
        InputDocByBookmark("起始", txtStartTime.Text)
        InputDocByBookmark("完成", txtComplete.Text)
        InputDocByBookmark("授权的其他知识产权", txtPropertyRight.Text)

        ' The code label decides the branch again, matching Check. With "9", the date, term and
        ' review body are written as empty strings, overwriting anything stored before, and the
        ' next init then loads the term as 0.
        If Not lblSecrecyLevelCode.Text.Equals("9") Then
            InputDocByBookmark("定密日期", txtSecretDate.Text)
            ' The up-down Value is passed as its numeric value, not as formatted text.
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
        ' On success the values are written, then Cancel disables the controls and re-runs init,
        ' so the form reloads from the bookmarks just written. On failure nothing is written and
        ' the controls stay enabled for correction.
        If Check() Then
            InsertToWord()
            Cancel()
            ' Assigning to the function name sets the value the function returns.
            Save = True
        Else
            Save = False
        End If
    End Function

    Public Sub Edit() Implements IUserControl.Edit
        ' Enabling every control inside TableLayoutPanel1 makes the fields editable. The current
        ' entry of the shared _UCStateTables, chosen by the shared _CurrentUCIndex, is replaced by
        ' the result of its EditClick.
        SetCtrlEnabled(TableLayoutPanel1, True)
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()
    End Sub

    '取消
    Public Sub Cancel() Implements IUserControl.Cancel
        ' Disabling first and then re-running init discards unsaved edits by reloading every field
        ' from the document bookmarks.
        SetCtrlEnabled(TableLayoutPanel1, False)
        init()
    End Sub

#Region " Methods "
    'on_click
    Private Sub txtSource_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSource.Click
        ' The caret is moved to the start before the hint and tree are set up.
        txtSource.SelectionStart = 0
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。A1、国家科技攻关计划，A2、863计划，A3、973计划，A4、其他计划；B.部委计划；C.省、市、自治区计划；D1、国家自然科学基金，D2、其他基金；E.企业；F.国际合作；G.非职务； H.自选；I.其他； -般不超过200个字符。"

        ' Only txtSource passes itself, its label and True here. Every other click handler passes
        ' Nothing and False.
        SetSelectedCtrl(txtSource, lblSourceCode, True, g_tvCode)

        ' The Tag is read as a string and handed to getNode with the shared tree before the
        ' ticking below runs.
        Dim curString As String = CStr(txtSource.Tag)

        '遍历所有节点, 选中与curString相匹配的节点
        getNode(curString, g_tvCode, Nothing, True)

        ' Nothing is ticked here when g_multipleChooseStr is empty. This loop only adds ticks and
        ' never clears existing ones.
        If g_multipleChooseStr <> "" Then
            ' For example, "X;Y;Z" splits into three entries, and each entry is compared against
            ' node text.
            Dim singleChooseStrs() As String
            ' Entries are separated by a half-width ";".
            singleChooseStrs = g_multipleChooseStr.Split(";"c)

            ' Only the top level and its direct children are matched. A parent with children is
            ' never matched by its own text, and a top-level node without children is matched
            ' directly.
            For Each node As TreeNode In g_tvCode.Nodes
                ' The count restarts for each top-level node, so ticks under one parent never
                ' affect another parent.
                Dim checkedNum As Integer = 0
                ' checkedNum is reset per top-level node but not per entry, so ticks from all
                ' entries under the same parent add up. The expand and full-tick tests are
                ' repeated after each entry against that running count.
                For Each singleChooseStr As String In singleChooseStrs
                    If node.Nodes.Count > 0 Then
                        For Each curNode As TreeNode In node.Nodes
                            ' The match is an exact, case-sensitive text comparison, so each entry
                            ' must equal the node text.
                            If singleChooseStr.Equals(curNode.Text) = True Then
                                curNode.Checked = True
                                checkedNum += 1
                            End If
                        Next
                        ' A parent is expanded as soon as any of its children is ticked. It is
                        ' ticked itself only when every child is ticked. For example, 3 of 3 ticks
                        ' the parent, but 2 of 3 only expands it.
                        If checkedNum > 0 Then
                            node.Expand()
                        End If
                        If checkedNum = node.Nodes.Count Then
                            node.Checked = True
                        End If
                    Else
                        If singleChooseStr.Equals(node.Text) = True Then
                            node.Checked = True
                        End If
                    End If
                Next
            Next
        End If
    End Sub
    Private Sub txtPlanAndFundName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.Click
        ' Free-text fields pass Nothing and False. The code-bound fields below pass their text box
        ' and the control that receives the matching code.
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指任务来源中的各类研究开发项目列入计划、基金的名称和编号。要求不超过300 个汉字。"
    End Sub
    Private Sub txtWarrant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWarrant.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的已授权发明专利数。列入计数的专利应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
    End Sub
    Private Sub txtApply_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "申请"
    End Sub
    Private Sub txtStartTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStartTime.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub
    Private Sub txtPropertyRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPropertyRight.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的除发明专利外其他授权的知识产权数，如授权的软件著作权、集成电路布图设计权、植物新品种权等等。列入计数的知识产权应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
        ' Clicking the total opens the category panel. computeProjectRight hides it again after
        ' the total is recomputed.
        pnlStandard.Show()
    End Sub
    Private Sub txtComplete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComplete.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub
    ''' <summary>
    ''' Code-bound fields use GotFocus rather than Click, so reaching them by keyboard also prepares
    ''' the tree. getNode then receives this box's Tag. The last getNode argument is True only for
    ''' the subject boxes and txtSource.
    ''' </summary>
    Private Sub txtRecUnit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecUnit.GotFocus
        SetSelectedCtrl(txtRecUnit, lblRecUnitCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim curString As String = CStr(txtRecUnit.Tag)
        getNode(curString, g_tvCode, Nothing, False)
    End Sub
    Private Sub txtSubject1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject1.GotFocus
        ' The subject boxes pair with the txtCode1 and txtCode2 text boxes rather than with
        ' labels, so their codes show and are saved as ordinary box text.
        SetSelectedCtrl(txtSubject1, txtCode1, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim curString As String = CStr(txtSubject1.Tag)
        getNode(curString, g_tvCode, Nothing, True)
    End Sub
    Private Sub txtSubject2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject2.GotFocus
        SetSelectedCtrl(txtSubject2, txtCode2, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim curString As String = CStr(txtSubject1.Tag)
        getNode(curString, g_tvCode, Nothing, True)
    End Sub
    Private Sub txtPublish_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPublish.GotFocus
        SetSelectedCtrl(txtPublish, lblPublishCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim curString As String = CStr(txtPublish.Tag)
        getNode(curString, g_tvCode, Nothing, False)
    End Sub
    Private Sub txtSecrecyLevel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecrecyLevel.GotFocus
        SetSelectedCtrl(txtSecrecyLevel, lblSecrecyLevelCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim curString As String = CStr(txtSecrecyLevel.Tag)
        getNode(curString, g_tvCode, Nothing, False)
    End Sub
    Private Sub txtReviewGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReviewGroup.GotFocus
        SetSelectedCtrl(txtReviewGroup, lblReviewGroup, False, g_tvCode)
        g_lblHint.Text = "参看推荐书填写说明。"
        Dim curString As String = CStr(txtReviewGroup.Tag)
        getNode(curString, g_tvCode, Nothing, False)
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to GotFocus, like the other code-bound fields.
    ''' </summary>
    Private Sub txtCountryReviewGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCountryReviewGroup.GotFocus
        SetSelectedCtrl(txtCountryReviewGroup, lblCountryReviewGroup, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim curString As String = CStr(txtCountryReviewGroup.Tag)
        getNode(curString, g_tvCode, Nothing, False)
    End Sub
    Private Sub txtIndustry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIndustry.GotFocus
        SetSelectedCtrl(txtIndustry, lblIndustryCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边字母为代码，对应汉字为填写内容），鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim curString As String = CStr(txtIndustry.Tag)
        getNode(curString, g_tvCode, Nothing, False)
    End Sub


    ''' <summary>
    ''' Row operations have no effect on this panel. Add always returns True without doing anything,
    ''' and GetRowsCount always returns 0.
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
        ' The up-down control passes Nothing and False, as the free-text fields do.
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指定密审查机构批准的保密年限（填写整数年限），最高保密年限100年"
    End Sub

    Private Sub txtWarrant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWarrant.KeyPress
        ' The warrant count uses the same integer key filter, with the same third argument, as the
        ' six category boxes.
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtPropertyRight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPropertyRight.KeyPress
        ' Backspace in the total clears the total and all six categories together, so the total
        ' never disagrees with its parts. Any other key is swallowed, so the total cannot be typed
        ' in directly.
        If e.KeyChar = Chr(Keys.Back) Then
            txtPropertyRight.Text = ""
            txtInternationalStandard.Text = ""
            txtNationalStandard.Text = ""
            txtOccupationStandard.Text = ""
            txtOtherPropertyRights.Text = ""
            txtLocalStandard.Text = ""
            txtEnterpriseStandard.Text = ""
        Else
            ' Marking any other key handled stops it from reaching the box.
            e.Handled = True
        End If
    End Sub
    Private Sub txtApply_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub
#End Region

    Private Sub txtPlanAndFundName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPlanAndFundName.KeyUp
        ' Remaining count equals MaxLength minus the characters typed. For example, MaxLength 300
        ' with 120 typed shows 180. It counts characters, not bytes.
        Dim inputCharacterNum As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim s As String = "计划、基金名称和编号：（限输入" & inputCharacterNum.ToString & "字）"
        Label22.Text = s
    End Sub

    Private Sub txtPlanAndFundName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.TextChanged
        ' This repeats the KeyUp update so the label also follows pasted or programmatically set
        ' text.
        Dim inputCharacterNum As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim s As String = "计划、基金名称和编号：（限输入" & inputCharacterNum.ToString & "字）"
        Label22.Text = s

    End Sub

    ''' <summary>
    ''' Subject and code are changed only as a pair. Backspace clears both and is passed on, and any
    ''' other key is swallowed.
    ''' </summary>
    Private Sub txtSubject2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSubject2.KeyPress
        If e.KeyChar = Chr(Keys.Back) Then
            txtSubject2.Text = ""
            txtCode2.Text = ""
            ' Leaving Handled as False lets the Backspace reach the box after both fields have
            ' already been emptied.
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''零星限制输入字节长度的输入控件，其他的请Handle相应的事件
    Private Sub txtChineseName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChineseName.KeyPress
        ' These six boxes use this key-time byte check and the bSubstring cut in their TextChanged
        ' handlers, so text that arrives without a key press, such as a paste, is cut as well.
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
    Private Sub txtSecReviewMechanism_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSecReviewMechanism.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub
    Private Sub txtTechnicalField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTechnicalField.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub


    ''' <summary>
    ''' 知识产权（专有权）的输入
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtInternationalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInternationalStandard.KeyPress
        ' The six category boxes accept integer keys only, which is what lets computeProjectRight
        ' convert their typed text with CLng.
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtNationalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNationalStandard.KeyPress
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtOccupationStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOccupationStandard.KeyPress
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtLocalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLocalStandard.KeyPress
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtEnterpriseStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnterpriseStandard.KeyPress
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtOtherPropertyRights_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOtherPropertyRights.KeyPress
        CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtPropertyRight_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPropertyRight.LostFocus
        ' All seven boxes route their LostFocus here. computeProjectRight itself decides whether
        ' focus has really left the whole group.
        computeProjectRight()
    End Sub
    Private Sub txtOccupationStandard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOccupationStandard.LostFocus
        computeProjectRight()
    End Sub
    Private Sub txtNationalStandard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNationalStandard.LostFocus
        computeProjectRight()
    End Sub
    Private Sub txtInternationalStandard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInternationalStandard.LostFocus
        computeProjectRight()
    End Sub
    Private Sub txtLocalStandard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLocalStandard.LostFocus
        computeProjectRight()
    End Sub
    Private Sub txtEnterpriseStandard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnterpriseStandard.LostFocus
        computeProjectRight()
    End Sub
    Private Sub txtOtherPropertyRights_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOtherPropertyRights.LostFocus
        computeProjectRight()
    End Sub

    Private Sub computeProjectRight()
        ' The sum runs only when none of the six category boxes has focus, so moving between them
        ' keeps the panel open. The total is written and the panel hidden only once focus leaves
        ' the whole group.
        If txtInternationalStandard.ContainsFocus = False _
            And txtNationalStandard.ContainsFocus = False _
            And txtOccupationStandard.ContainsFocus = False _
            And txtLocalStandard.ContainsFocus = False _
            And txtEnterpriseStandard.ContainsFocus = False _
            And txtOtherPropertyRights.ContainsFocus = False Then
            Dim international As String = txtInternationalStandard.Text
            Dim national As String = txtNationalStandard.Text
            Dim occupation As String = txtOccupationStandard.Text
            Dim local As String = txtLocalStandard.Text
            Dim enterprise As String = txtEnterpriseStandard.Text
            Dim otherPropertyRights As String = txtOtherPropertyRights.Text
            ' The sum is accumulated as a Long. Each non-empty category must hold numeric text,
            ' since CLng throws on anything else and nothing here catches it.
            Dim projectRight As Long = 0
            ' An empty category counts as zero. For example, 2, empty, 3, empty, empty, 1 gives a
            ' total of 6.
            If IsEmpty(international) = False Then projectRight += CLng(international)
            If IsEmpty(national) = False Then projectRight += CLng(national)
            If IsEmpty(occupation) = False Then projectRight += CLng(occupation)
            If IsEmpty(local) = False Then projectRight += CLng(local)
            If IsEmpty(enterprise) = False Then projectRight += CLng(enterprise)
            If IsEmpty(otherPropertyRights) = False Then projectRight += CLng(otherPropertyRights)

            ' This is the only place that writes a number into txtPropertyRight, because its
            ' KeyPress handler swallows every key except Backspace.
            txtPropertyRight.Text = CStr(projectRight)
            ' Hiding the panel closes what txtPropertyRight_Click opened.
            pnlStandard.Hide()
        End If
    End Sub

    Private Sub txtRecTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecTime.KeyPress
        ' Enter is marked handled, so it never reaches the date box as input.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSecretDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSecretDate.KeyPress
        ' This is the same Enter suppression as txtRecTime, applied to the secrecy date.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtStartTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStartTime.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtComplete_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComplete.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub

    ''零星限制输入字节长度的输入控件，其他的请Handle相应的事件
    ''有些textbox所设置的MaxLength大于实际允许的字符长度，那需要在textchanged事件中做即时处理，使输入到数据库中的变长字符不会大于实际允许的长度

    Private Sub txtChineseName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChineseName.TextChanged
        Dim t As TextBox = CType(sender, TextBox)
        ' Reassigning Text here re-enters this handler, so the trimmed text must already be within
        ' the limit for the second pass to leave it unchanged.
        t.Text = bSubstring(t.Text, t.MaxLength)

    End Sub
    ''' <summary>
    ''' This is the same bSubstring cut as txtChineseName_TextChanged, bounded by this box's own
    ''' MaxLength.
    ''' </summary>
    Private Sub txtEnglishName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnglishName.TextChanged
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = bSubstring(t.Text, t.MaxLength)

    End Sub
    Private Sub txtSubHeading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubHeading.TextChanged
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = bSubstring(t.Text, t.MaxLength)
    End Sub
    Private Sub txtRecNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRecNo.TextChanged
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = bSubstring(t.Text, t.MaxLength)
    End Sub
    Private Sub txtTechnicalField_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTechnicalField.TextChanged
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = bSubstring(t.Text, t.MaxLength)
    End Sub
    Private Sub txtSecReviewMechanism_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSecReviewMechanism.TextChanged
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = bSubstring(t.Text, t.MaxLength)
    End Sub


End Class

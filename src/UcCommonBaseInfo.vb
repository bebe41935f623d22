' Edits a project's basic information. init reads each value by bookmark name through
' GetBookmarkContent, first into g_ProjectBasicInfo and then into the text boxes, code labels and
' secrecy-term spinner. InsertToWord sends the edited values back through InputDocByBookmark under
' matching names. Edit enables the inputs and moves on the state kept in _UCStateTables. Save runs
' Check and writes only when every rule passes, then calls Cancel, which disables the inputs and
' reloads them through init. Click and GotFocus handlers put guidance text into g_lblHint and tell
' SetSelectedCtrl which box, if any, the code tree g_tvCode should fill.
Imports System.Text.RegularExpressions

Partial Public Class UcCommonBaseInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    '取消
    Public Sub Cancel() Implements IUserControl.Cancel
        ' Inputs are locked before init reloads every field from the bookmarks, so any unsaved
        ' typing is thrown away; Save also ends here, which reloads the values it has just
        ' written.
        SetCtrlEnabled(Me.TableLayoutPanel1, False)
        init()
    End Sub

    Public Sub Edit() Implements IUserControl.Edit
        SetCtrlEnabled(Me.TableLayoutPanel1, True)
        ' The value returned by EditClick replaces the state in the same slot of _UCStateTables,
        ' so the control's current entry always holds the newest state.
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()
    End Sub

    ''' <summary>
    ''' Only TextBox and NumericUpDown children are switched, so labels, including the code labels,
    ''' keep their state. Recursion goes into Panel-derived containers such as nested
    ''' TableLayoutPanels, but not into containers that do not inherit from Panel.
    ''' </summary>
    Private Sub SetCtrlEnabled(ByVal ctrl As Control, ByVal bool As Boolean)
        For Each c As Control In ctrl.Controls
            If TypeOf c Is TextBox Then
                c.Enabled = bool
            End If
            If TypeOf c Is NumericUpDown Then
                c.Enabled = bool
            End If
            If TypeOf c Is Panel Then
                SetCtrlEnabled(CType(c, Panel), bool)
            End If
        Next
    End Sub

    ''' <summary>
    ''' When Check fails, nothing is written and the inputs stay enabled, so the user can correct
    ''' the field that Check has just focused.
    ''' </summary>
    Public Function Save() As Boolean Implements IUserControl.Save
        If Me.Check Then
            Me.InsertToWord()
            Me.Cancel()
            Save = True
        Else
            Save = False
        End If
    End Function

    ''' <summary>
    ''' Rules run top to bottom and stop at the first failure, which shows one message and focuses
    ''' that field. Required fields must be non-empty, while the date fields are checked only when
    ''' they hold text.
    ''' </summary>
    Private Function Check() As Boolean
        If IsEmpty(Trim(Me.txtChineseName.Text)) Then
            MsgBox("项目名称（中文名） 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtChineseName.Focus()
            Return False
        End If

        If IsEmpty(Trim(Me.txtEnglishName.Text)) Then
            MsgBox("项目名称（英文名） 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtEnglishName.Focus()
            Return False
        End If

        If IsEmpty(Trim(Me.txtSubHeading.Text)) Then
            MsgBox("主题词 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtSubHeading.Focus()
            Return False
        End If

        If IsEmpty(Trim(Me.txtRecNo.Text)) Then
            MsgBox("推荐号 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtRecNo.Focus()
            Return False
        End If

        ' Unlike the fields above, this text is not trimmed before the emptiness test.
        If IsEmpty(Me.txtRecUnit.Text) Then
            MsgBox("推荐单位 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtRecUnit.Focus()
            Return False
        End If

        If IsEmpty(Trim(Me.txtResultsNo.Text)) Then
            MsgBox("成果登记号 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtResultsNo.Focus()
            Return False
        Else
            Dim mStr As String
            mStr = Me.txtResultsNo.Text
            Dim objMatch As Match
            ' The pattern needs the literal "360-", then any two characters, a dash, and any eight
            ' characters, and nothing else. For example, "360-14-20020019" passes with "14" and
            ' "20020019", but "360-14-2002001" fails because the last part has seven characters.
            Dim regex As New Regex("^360-(.{2})-(.{8})$")
            objMatch = regex.Match(mStr)
            If Not objMatch.Success Then
                MsgBox("成果登记号 格式不正确", MsgBoxStyle.OkOnly, "提示")
                Return False
            End If

        End If
        If Not IsEmpty(Me.txtRecTime.Text) Then
            If Not IsDate(Me.txtRecTime.Text) Then
                MsgBox("推荐时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtRecTime.Focus()
                Return False
            End If
        End If

        If IsEmpty(Me.txtPublish.Text) Then
            MsgBox("项目名称可否公布 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtPublish.Focus()
            Return False
        End If
        If IsEmpty(Me.txtSecrecyLevel.Text) Then
            MsgBox("项目密级 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtSecrecyLevel.Focus()
            Return False
        End If

        ' For secrecy-level code "9" the term check is skipped, and InsertToWord writes blanks to
        ' the three secrecy bookmarks. For any other code, a term of 0 is rejected, and init sets
        ' 0 when the bookmark is empty or not numeric.
        If Not Me.lblSecrecyLevelCode.Text.Equals("9") Then
            If Me.nudSecrecyTerm.Value = 0 Or Me.nudSecrecyTerm.Value.Equals("") Then
                MsgBox("保密期限 不能为0年", MsgBoxStyle.OkOnly, "提示")
                Me.nudSecrecyTerm.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(Me.txtSecretDate.Text) Then
            If Not IsDate(Me.txtSecretDate.Text) Then
                MsgBox("定密日期 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtSecretDate.Focus()
                Return False
            End If
        End If

        If IsEmpty(Me.txtSubject1.Text) Then
            MsgBox("学科1 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtSubject1.Focus()
            Return False
        End If

        If IsEmpty(Me.txtReviewGroup.Text) Then
            MsgBox("学科评审组 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtReviewGroup.Focus()
            Return False
        End If

        If IsEmpty(Me.txtIndustry.Text) Then
            MsgBox("所属国民经济行业 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtIndustry.Focus()
            Return False
        End If

        If IsEmpty(Me.txtSource.Text) Then
            MsgBox("任务来源 不能为空", MsgBoxStyle.OkOnly, "提示")
            Me.txtSource.Focus()
            Return False
        End If

        If Not IsEmpty(Me.txtStartTime.Text) Then
            If Not IsDate(Me.txtStartTime.Text) Then
                MsgBox("起始时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtStartTime.Focus()
                Return False
            End If
        End If

        If Not IsEmpty(Me.txtComplete.Text) Then
            If Not IsDate(Me.txtComplete.Text) Then
                MsgBox("完成时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                Me.txtComplete.Focus()
                Return False
            End If
        End If

        ' This runs only after both fields have passed their IsDate checks above, so Parse gets
        ' only text that IsDate accepted. The test is strict, so equal dates pass. For example, a
        ' start of 2014-05-01 with a completion of 2014-01-01 is rejected.
        If Not IsEmpty(Me.txtStartTime.Text) And Not IsEmpty(Me.txtComplete.Text) Then
            Dim startTime As Date
            Dim endTime As Date
            startTime = Date.Parse(Me.txtStartTime.Text)
            endTime = Date.Parse(Me.txtComplete.Text)
            If startTime > endTime Then
                MsgBox("起始时间大于完成时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                Me.txtStartTime.Focus()
                Return False
            End If
        End If

        Return True
    End Function

    Private Sub InsertToWord()
        ' The Chinese name is written under two bookmarks, but init reads back only "项目名称中文名".
        ' Both writes must change together, or the bookmarks will disagree.
        InputDocByBookmark("项目名称中文名", Trim(Me.txtChineseName.Text))
        '中英文名称
        InputDocByBookmark("项目名称", Trim(Me.txtChineseName.Text))
        InputDocByBookmark("项目名称英文名", Trim(Me.txtEnglishName.Text))
        '主题词
        InputDocByBookmark("主题词", Trim(Me.txtSubHeading.Text))
        '推荐/登记
        InputDocByBookmark("推荐号", Trim(Me.txtRecNo.Text))
        InputDocByBookmark("成果登记号", Trim(Me.txtResultsNo.Text))
        InputDocByBookmark("推荐单位", Me.txtRecUnit.Text)
        InputDocByBookmark("推荐时间", Me.txtRecTime.Text)
        '项目样式
        InputDocByBookmark("项目名称可否公布", Me.txtPublish.Text)
        InputDocByBookmark("项目密级", Me.txtSecrecyLevel.Text)

        '学科分类/代码
        InputDocByBookmark("学科分类名称1", Me.txtSubject1.Text)
        ' Subject name and code are each written twice. init reads only the "…1" bookmarks, so the
        ' other copies are output only.
        InputDocByBookmark("学科名称", Me.txtSubject1.Text)
        InputDocByBookmark("学科分类代码1", Me.txtCode1.Text)
        InputDocByBookmark("学科代码", Me.txtCode1.Text)
        '学科评审组/代码
        InputDocByBookmark("学科评审组", Me.txtReviewGroup.Text)
        ' The review-group code comes from a label, not a text box. init fills that label from
        ' this same bookmark, so the code comes back unchanged unless something else sets the
        ' label.
        InputDocByBookmark("学科评审组代码", Me.lblReviewGroup.Text)
        InputDocByBookmark("学科评审组名称", Me.txtReviewGroup.Text)
        '所属国民经济行业
        InputDocByBookmark("所属国民经济行业", Me.txtIndustry.Text)
        '任务来源
        InputDocByBookmark("任务来源", Me.txtSource.Text)

        '代码
        InputDocByBookmark("学校代码", Me.lblRecUnitCode.Text)
        ' Each code label is written back under the bookmark it was loaded from in init, so these
        ' pairs must stay in step with the reads there.
        InputDocByBookmark("项目名称可否公布代码", Me.lblPublishCode.Text)
        InputDocByBookmark("项目密级代码", Me.lblSecrecyLevelCode.Text)
        InputDocByBookmark("所属国民经济行业代码", Me.lblIndustryCode.Text)
        InputDocByBookmark("任务来源代码", Me.lblSourceCode.Text)

        '学科分类名称2代码
        InputDocByBookmark("学科分类名称2", Me.txtSubject2.Text)
        InputDocByBookmark("学科分类代码2", Me.txtCode2.Text)

        '所属科学技术领域
        InputDocByBookmark("所属科学技术领域", Me.txtTechnicalField.Text)
        '具体计划、基金的名称和编号
        InputDocByBookmark("具体计划、基金的名称和编号", Me.txtPlanAndFundName.Text)
        '授权专利等知识产权
        InputDocByBookmark("授权", Me.txtWarrant.Text)
        '申请
        InputDocByBookmark("申请", Me.txtApply.Text)
        '起始/完成时间：
        InputDocByBookmark("起始", Me.txtStartTime.Text)
        InputDocByBookmark("完成", Me.txtComplete.Text)
        '授权的其他知识产权：
        InputDocByBookmark("授权的其他知识产权", Me.txtPropertyRight.Text)

        If Not lblSecrecyLevelCode.Text.Equals("9") Then
            '定密日期
            InputDocByBookmark("定密日期", Me.txtSecretDate.Text)
            '保密期限
            InputDocByBookmark("保密期限", Me.nudSecrecyTerm.Value)
            '定密审查机构
            InputDocByBookmark("定密审查机构", Me.txtSecReviewMechanism.Text)
        Else
            '定密日期
            InputDocByBookmark("定密日期", "")
            '保密期限
            InputDocByBookmark("保密期限", "")
            '定密审查机构
            InputDocByBookmark("定密审查机构", "")
        End If

        '所获标准 国际标准/国家标准/行业标准/地方标准/企业标准/其他标准
        InputDocByBookmark("国际标准", Me.txtInternationalStandard.Text)
        ' These standards and "其他知识产权" skip g_ProjectBasicInfo both here and in init, so they go
        ' between bookmark and text box directly.
        InputDocByBookmark("国家标准", Me.txtNationalStandard.Text)
        InputDocByBookmark("行业标准", Me.txtOccupationStandard.Text)
        InputDocByBookmark("地方标准", Me.txtLocalStandard.Text)
        InputDocByBookmark("企业标准", Me.txtEnterpriseStandard.Text)
        InputDocByBookmark("其他知识产权", Me.txtOtherPropertyRights.Text)

    End Sub

    ''' <summary>
    ''' 初始化窗体
    ''' </summary>
    Public Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        init() '初始化项目名称的显示
        ' The count is taken once, after init has loaded the text. For example, a MaxLength of 200
        ' with 50 loaded characters shows "限输入150字".
        Dim nlength As Integer = Me.txtPlanAndFundName.MaxLength - Me.txtPlanAndFundName.Text.Length
        Dim text As String = "计划、基金名称和编号：（限输入" & nlength.ToString & "字）"
        Me.Label22.Text = text
        ' Filling the parent makes the control take the whole host area it is placed in.
        Me.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' 初始化界面文本框
    ''' </summary>
    Private Sub init()
        ' Any exception skips every assignment after the failing one. The message is shown and the
        ' method returns normally, so the constructor continues with fields partly filled.
        Try
            ' Values are staged in the shared g_ProjectBasicInfo before they reach the boxes, so
            ' that object reflects the bookmarks after every init, including each Cancel and Save.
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
            g_ProjectBasicInfo.Warrant = GetBookmarkContent("授权")
            g_ProjectBasicInfo.Apply = GetBookmarkContent("申请")
            g_ProjectBasicInfo.StartTime = GetBookmarkContent("起始")
            g_ProjectBasicInfo.Complete = GetBookmarkContent("完成")
            g_ProjectBasicInfo.PropertyRight = GetBookmarkContent("授权的其他知识产权")

            ' These labels hold the codes that Check and InsertToWord later read, for example
            ' lblSecrecyLevelCode compared with "9".
            Me.lblRecUnitCode.Text = GetBookmarkContent("学校代码")
            Me.lblReviewGroup.Text = GetBookmarkContent("学科评审组代码")
            Me.lblPublishCode.Text = GetBookmarkContent("项目名称可否公布代码")
            Me.lblSourceCode.Text = GetBookmarkContent("任务来源代码")
            Me.lblIndustryCode.Text = GetBookmarkContent("所属国民经济行业代码")
            Me.lblSecrecyLevelCode.Text = GetBookmarkContent("项目密级代码")


            '初始化保密期限
            Dim term As Decimal
            If Not IsEmpty(g_ProjectBasicInfo.SecrecyTerm) AndAlso Decimal.TryParse(g_ProjectBasicInfo.SecrecyTerm, term) Then
                ' Non-numeric bookmark text is treated like an empty one, and a value outside the
                ' control's Minimum or Maximum is clamped to that limit. CInt rounds halves to
                ' even, so "2.5" becomes 2.
                Me.nudSecrecyTerm.Value = CInt(Math.Max(Me.nudSecrecyTerm.Minimum, Math.Min(Me.nudSecrecyTerm.Maximum, term)))
            Else
                ' An empty or unparsable term ends up as 0, which Check rejects unless the
                ' secrecy-level code is "9".
                Me.nudSecrecyTerm.Value = 0
            End If

            '中英文名称
            Me.txtChineseName.Text = g_ProjectBasicInfo.ChName
            Me.txtEnglishName.Text = g_ProjectBasicInfo.EnName

            '主题词
            Me.txtSubHeading.Text = g_ProjectBasicInfo.SubHeading

            '推荐/登记
            Me.txtRecNo.Text = g_ProjectBasicInfo.RecommendNo
            Me.txtResultsNo.Text = g_ProjectBasicInfo.ResultsNo
            Me.txtRecUnit.Text = g_ProjectBasicInfo.RecommendUnit
            Me.txtRecTime.Text = g_ProjectBasicInfo.RecommendTime

            '项目样式
            Me.txtPublish.Text = g_ProjectBasicInfo.Publish
            Me.txtSecrecyLevel.Text = g_ProjectBasicInfo.SecrecyLevel

            '定密日期
            Me.txtSecretDate.Text = g_ProjectBasicInfo.SecretDate

            '学科分类/代码
            Me.txtSubject1.Text = g_ProjectBasicInfo.SubjectName1
            Me.txtCode1.Text = g_ProjectBasicInfo.SubjectCode1
            '学科分类名称2代码
            Me.txtSubject2.Text = g_ProjectBasicInfo.SubjectName2
            Me.txtCode2.Text = g_ProjectBasicInfo.SubjectCode2
            '学科评审组/代码
            Me.txtReviewGroup.Text = g_ProjectBasicInfo.ReviewGroup
            '所属国民经济行业
            Me.txtIndustry.Text = g_ProjectBasicInfo.Industry
            '任务来源
            Me.txtSource.Text = g_ProjectBasicInfo.Source

            '定密审查机构
            Me.txtSecReviewMechanism.Text = g_ProjectBasicInfo.SecReviewMechanism
            '所属科学技术领域
            Me.txtTechnicalField.Text = g_ProjectBasicInfo.TechnicalField
            '具体计划、基金的名称和编号
            Me.txtPlanAndFundName.Text = g_ProjectBasicInfo.PlanAndFundName
            '授权专利等知识产权
            Me.txtWarrant.Text = g_ProjectBasicInfo.Warrant
            '申请
            Me.txtApply.Text = g_ProjectBasicInfo.Apply
            '起始/完成时间：
            Me.txtStartTime.Text = g_ProjectBasicInfo.StartTime
            Me.txtComplete.Text = g_ProjectBasicInfo.Complete
            '授权的其他知识产权：
            Me.txtPropertyRight.Text = g_ProjectBasicInfo.PropertyRight
            ' The shared g_multipleChooseStr is overwritten with the loaded task source on every
            ' init.
            g_multipleChooseStr = g_ProjectBasicInfo.Source

            '所获标准 国际标准/国家标准/行业标准/地方标准/企业标准/其他标准
            Me.txtInternationalStandard.Text = GetBookmarkContent("国际标准")
            Me.txtNationalStandard.Text = GetBookmarkContent("国家标准")
            Me.txtOccupationStandard.Text = GetBookmarkContent("行业标准")
            Me.txtLocalStandard.Text = GetBookmarkContent("地方标准")
            Me.txtEnterpriseStandard.Text = GetBookmarkContent("企业标准")

            Me.txtOtherPropertyRights.Text = GetBookmarkContent("其他知识产权")
        Catch ex As Exception
            ' Only the message is shown, and the exception is not rethrown.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Plain-entry fields react to Click and pass Nothing to SetSelectedCtrl, so no box is picked
    ''' for g_tvCode. The same hint is used for both name fields.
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
        ' The sample in this hint matches the pattern in Check, although that pattern checks only
        ' lengths and dashes, not digits or the year.
        g_lblHint.Text = "请填写成果登记号（如360-14-20020019），其中前4位为""360-""，第5-6位为年份，第8位为项目类型""1为基础理论和软科学，2为应用技术""。第9-11位为学校代码，后4位为流水号。"
    End Sub

    ''' <summary>
    ''' This handler uses GotFocus rather than Click, so it also runs on keyboard focus and when
    ''' Check calls txtRecUnit.Focus(). It names the target box and lblRecUnitCode so a pick in
    ''' g_tvCode can fill both.
    ''' </summary>
    Private Sub txtRecUnit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecUnit.GotFocus
        SetSelectedCtrl(Me.txtRecUnit, Me.lblRecUnitCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        ' The lookup key comes from the control's Tag, converted to String.
        Dim key As String = Me.txtRecUnit.Tag
        getNode(key, g_tvCode, Nothing, True)
    End Sub

    Private Sub txtRecTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecTime.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    ''' <summary>
    ''' The second argument here is txtCode1, a text box rather than a label, so a pick in g_tvCode
    ''' fills both the subject name and the code box. Check's txtSubject1.Focus() also triggers this
    ''' handler.
    ''' </summary>
    Private Sub txtSubject1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject1.GotFocus
        SetSelectedCtrl(Me.txtSubject1, Me.txtCode1, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim key As String = Me.txtSubject1.Tag
        getNode(key, g_tvCode, Nothing, True)
    End Sub

End Class

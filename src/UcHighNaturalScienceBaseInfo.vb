' A Windows Forms panel that edits a document's basic project information. init fills the shared
' g_ProjectBasicInfo object, the text boxes and three code labels from GetBookmarkContent. Save
' runs Check, writes the boxes and labels back through InputDocByBookmark, then calls Cancel to
' disable the boxes and reload them. Click and GotFocus handlers set the shared hint label
' g_lblHint and point the shared code tree g_tvCode at the current field through SetSelectedCtrl
' and getNode. KeyPress and TextChanged handlers limit what can be typed. The six standard-count
' boxes are summed into the property-right box.
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Partial Public Class UcHighNaturalScienceBaseInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

#Region "按任务还原"
    ''' <summary>
    ''' Each bookmark is read once into g_ProjectBasicInfo, and the boxes are then filled from that
    ''' object, so the object and the panel match after every load. The three code labels and the
    ''' six standard boxes are filled straight from the bookmarks and are not kept on the object.
    ''' Any unsaved text in the boxes is overwritten.
    ''' </summary>
    Private Sub init()
        g_ProjectBasicInfo.ChName = GetBookmarkContent("项目名称中文名")
        g_ProjectBasicInfo.EnName = GetBookmarkContent("项目名称英文名")
        g_ProjectBasicInfo.SubHeading = GetBookmarkContent("主题词")
        g_ProjectBasicInfo.RecommendNo = GetBookmarkContent("推荐号")
        g_ProjectBasicInfo.ResultsNo = GetBookmarkContent("成果登记号")
        g_ProjectBasicInfo.RecommendUnit = GetBookmarkContent("推荐单位")
        g_ProjectBasicInfo.RecommendTime = GetBookmarkContent("推荐时间")
        g_ProjectBasicInfo.SubjectName1 = GetBookmarkContent("学科分类名称1")
        g_ProjectBasicInfo.SubjectCode1 = GetBookmarkContent("学科分类代码1")
        g_ProjectBasicInfo.ReviewGroup = GetBookmarkContent("学科评审组名称")
        g_ProjectBasicInfo.Source = GetBookmarkContent("任务来源")
        g_ProjectBasicInfo.SubjectName2 = GetBookmarkContent("学科分类名称2")
        g_ProjectBasicInfo.SubjectCode2 = GetBookmarkContent("学科分类代码2")
        g_ProjectBasicInfo.TechnicalField = GetBookmarkContent("所属科学技术领域")
        g_ProjectBasicInfo.PlanAndFundName = GetBookmarkContent("具体计划、基金的名称和编号")
        g_ProjectBasicInfo.Warrant = GetBookmarkContent("授权")
        g_ProjectBasicInfo.Apply = GetBookmarkContent("申请")
        g_ProjectBasicInfo.StartTime = GetBookmarkContent("起始")
        g_ProjectBasicInfo.Complete = GetBookmarkContent("完成")
        g_ProjectBasicInfo.PropertyRight = GetBookmarkContent("授权的其他知识产权")
        lblRecUnitCode.Text = GetBookmarkContent("学校代码")
        lblReviewGroup.Text = GetBookmarkContent("学科评审组代码")
        lblSourceCode.Text = GetBookmarkContent("任务来源代码")
        txtChineseName.Text = g_ProjectBasicInfo.ChName
        txtEnglishName.Text = g_ProjectBasicInfo.EnName
        txtSubHeading.Text = g_ProjectBasicInfo.SubHeading
        txtRecNo.Text = g_ProjectBasicInfo.RecommendNo
        txtResultsNo.Text = g_ProjectBasicInfo.ResultsNo
        txtRecUnit.Text = g_ProjectBasicInfo.RecommendUnit
        txtRecTime.Text = g_ProjectBasicInfo.RecommendTime
        txtSubject1.Text = g_ProjectBasicInfo.SubjectName1
        txtCode1.Text = g_ProjectBasicInfo.SubjectCode1
        txtSubject2.Text = g_ProjectBasicInfo.SubjectName2
        txtCode2.Text = g_ProjectBasicInfo.SubjectCode2
        txtReviewGroup.Text = g_ProjectBasicInfo.ReviewGroup
        txtSource.Text = g_ProjectBasicInfo.Source
        txtTechnicalField.Text = g_ProjectBasicInfo.TechnicalField
        txtPlanAndFundName.Text = g_ProjectBasicInfo.PlanAndFundName
        txtWarrant.Text = g_ProjectBasicInfo.Warrant
        txtApply.Text = g_ProjectBasicInfo.Apply
        txtStartTime.Text = g_ProjectBasicInfo.StartTime
        txtComplete.Text = g_ProjectBasicInfo.Complete
        txtPropertyRight.Text = g_ProjectBasicInfo.PropertyRight
        ' The task source is kept in g_multipleChooseStr so that txtSource_GotFocus can pre-check
        ' the tree nodes that match the saved entries.
        g_multipleChooseStr = g_ProjectBasicInfo.Source
        txtInternationalStandard.Text = GetBookmarkContent("国际标准")
        txtNationalStandard.Text = GetBookmarkContent("国家标准")
        txtOccupationStandard.Text = GetBookmarkContent("行业标准")
        txtLocalStandard.Text = GetBookmarkContent("地方标准")
        txtEnterpriseStandard.Text = GetBookmarkContent("企业标准")
        txtOtherPropertyRights.Text = GetBookmarkContent("其他知识产权")
    End Sub

    ''' <summary>
    ''' Walks depth first and sets Checked on every descendant of treeNode, but leaves treeNode
    ''' itself unchanged. Setting TreeNode.Checked raises the TreeView's BeforeCheck and AfterCheck
    ''' events once for each node touched.
    ''' </summary>
    Private Sub CheckAllChildNodes(ByVal treeNode As TreeNode, ByVal nodeChecked As Boolean)
        For Each node As TreeNode In treeNode.Nodes
            node.Checked = nodeChecked
            If node.Nodes.Count > 0 Then
                ' If this node has children, check the children recursively
                CheckAllChildNodes(node, nodeChecked)
            End If
        Next
    End Sub
#End Region
#Region "控件高亮"
    ''' <summary>
    ''' Free-text fields pass Nothing for both controls to SetSelectedCtrl. Coded fields, further
    ''' down, pass the box together with the control that holds its code. Each handler then replaces
    ''' the shared hint text.
    ''' </summary>
    Private Sub txtChineseName_Click(sender As Object, e As EventArgs) Handles txtChineseName.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "项目名称中一般不得用xx研究、企业名称等字样。项目名称字数（含符号）不超过30 个汉字，英文不超过200个字符。"
    End Sub
    Private Sub txtEnglishName_Click(sender As Object, e As EventArgs) Handles txtEnglishName.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "项目名称中一般不得用xx研究、企业名称等字样。项目名称字数（含符号）不超过30 个汉字，英文不超过200个字符。"
    End Sub
    Private Sub txtSubHeading_Click(sender As Object, e As EventArgs) Handles txtSubHeading.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按《国家汉语主题词表》填写3个至7个与推荐项目技术内容密切相关的主题词，每个词语间应加""；""号。"
    End Sub
    Private Sub txtRecNo_Click(sender As Object, e As EventArgs) Handles txtRecNo.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "请填写推荐单位提供的8位推荐号（如0001-101）。其中前4位为学校代码，第6位为奖种代码(如果奖种为字母，字母必须大写)，后两位为顺序号。"
    End Sub
    ''' <summary>
    ''' GotFocus is raised for keyboard focus as well as for mouse clicks. The box's Tag is cast to
    ''' a string and passed to getNode together with g_tvCode. The last argument is False here and
    ''' for the review group, and True for the subject and source fields.
    ''' </summary>
    Private Sub txtRecUnit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecUnit.GotFocus
        SetSelectedCtrl(txtRecUnit, lblRecUnitCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim nodeCode As String = CType(txtRecUnit.Tag, String)
        getNode(nodeCode, g_tvCode, Nothing, False)
    End Sub
    Private Sub txtRecTime_Click(sender As Object, e As EventArgs) Handles txtRecTime.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub
    ''' <summary>
    ''' The subject name box is paired with txtCode1, the box that InsertToWord writes to the
    ''' subject-code bookmarks.
    ''' </summary>
    Private Sub txtSubject1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject1.GotFocus
        SetSelectedCtrl(txtSubject1, txtCode1, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim nodeCode As String = CType(txtSubject1.Tag, String)
        getNode(nodeCode, g_tvCode, Nothing, True)
    End Sub
    Private Sub txtSubject2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject2.GotFocus
        SetSelectedCtrl(txtSubject2, txtCode2, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim nodeCode As String = CType(txtSubject1.Tag, String)
        getNode(nodeCode, g_tvCode, Nothing, True)
    End Sub
    Private Sub txtReviewGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReviewGroup.GotFocus
        SetSelectedCtrl(txtReviewGroup, lblReviewGroup, False, g_tvCode)
        g_lblHint.Text = "参看推荐书填写说明。"
        Dim nodeCode As String = CType(txtReviewGroup.Tag, String)
        getNode(nodeCode, g_tvCode, Nothing, False)
    End Sub
    ''' <summary>
    ''' This is the only Click handler that passes its own box to SetSelectedCtrl. It still passes
    ''' no code control.
    ''' </summary>
    Private Sub txtTechnicalField_Click(sender As Object, e As EventArgs) Handles txtTechnicalField.Click
        SetSelectedCtrl(txtTechnicalField, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过50个字。"
    End Sub
    ''' <summary>
    ''' The caret is moved to the start before the tree is set up. This is the only field that
    ''' passes True as the third SetSelectedCtrl argument. After getNode, the saved source string is
    ''' matched against the tree so that earlier choices show as checked.
    ''' </summary>
    Private Sub txtSource_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSource.GotFocus
        txtSource.SelectionStart = 0
        SetSelectedCtrl(txtSource, lblSourceCode, True, g_tvCode)
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。" _
        & "A1、国家科技攻关计划，A2、863计划，A3、973计划，A4、其他计划；" _
        & "B.部委计划；" _
        & "C.省、市、自治区计划；" _
        & "D1、国家自然科学基金，D2、其他基金；" _
        & "E.企业；" _
        & "F.国际合作；" _
        & "G.非职务； " _
        & "H.自选；" _
        & "I.其他； -般不超过200个字符。"
        Dim nodeCode As String = CType(txtSource.Tag, String)
        getNode(nodeCode, g_tvCode, Nothing, True)
        If g_multipleChooseStr <> "" Then
            ' The string is split on the ASCII semicolon. Each piece must equal a node's Text
            ' exactly, with no trimming, so a piece with spaces around it matches nothing.
            Dim key() As String = g_multipleChooseStr.Split(";")
            For Each parentNode As TreeNode In g_tvCode.Nodes
                ' count is reset for each top-level node but adds up over all keys, so a key that
                ' appears twice is counted twice.
                Dim count As Integer = 0
                For Each k As String In key
                    If parentNode.Nodes.Count > 0 Then
                        For Each subNode As TreeNode In parentNode.Nodes
                            If k.Equals(subNode.Text) Then
                                subNode.Checked = True
                                count += 1
                            End If
                        Next
                        If count > 0 Then
                            parentNode.Expand()
                        End If
                        ' Example: a parent with 3 children where 2 keys match its children is
                        ' expanded but left unchecked. If all 3 children match, the parent is
                        ' checked as well.
                        If count = parentNode.Nodes.Count Then
                            parentNode.Checked = True
                        End If
                    Else
                        ' A top-level node with no children is checked only when a key equals its
                        ' own text.
                        If k.Equals(parentNode.Text) Then
                            parentNode.Checked = True
                        End If
                    End If
                Next
            Next
        End If
    End Sub
    Private Sub txtPlanAndFundName_Click(sender As Object, e As EventArgs) Handles txtPlanAndFundName.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指任务来源中的各类研究开发项目列入计划、基金的名称和编号。要求不超过300 个汉字。"
    End Sub
    Private Sub txtWarrant_Click(sender As Object, e As EventArgs) Handles txtWarrant.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的已授权发明专利数。列入计数的专利应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
    End Sub
    Private Sub txtApply_Click(sender As Object, e As EventArgs) Handles txtApply.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "申请"
    End Sub
    Private Sub txtStartTime_Click(sender As Object, e As EventArgs) Handles txtStartTime.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub
    Private Sub txtPropertyRight_Click(sender As Object, e As EventArgs) Handles txtPropertyRight.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的除发明专利外其他授权的知识产权数，如授权的软件著作权、集成电路布图设计权、植物新品种权等等。列入计数的知识产权应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
        ' Opens the breakdown panel for the six standard counts. computeProjectRight hides it
        ' again once it has written the total.
        pnlStandard.Show()
    End Sub
    Private Sub txtComplete_Click(sender As Object, e As EventArgs) Handles txtComplete.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub
#End Region
#Region "文本限制"
    ''' <summary>
    ''' The same integer-only rule, with the same argument 10, applies to txtApply and the six
    ''' standard boxes.
    ''' </summary>
    Private Sub txtWarrant_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtWarrant.KeyPress
        CheckInputIsInteger(sender, e, 10)
    End Sub

    ''' <summary>
    ''' The total can't be typed. Every key other than Backspace is suppressed. Backspace clears the
    ''' total and all six breakdown boxes together, so the total and its parts never disagree.
    ''' e.Handled stays False, so the box also processes the Backspace on its now-empty text.
    ''' </summary>
    Private Sub txtPropertyRight_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPropertyRight.KeyPress
        If e.KeyChar = Chr(Keys.Back) Then
            txtPropertyRight.Text = ""
            txtInternationalStandard.Text = ""
            txtNationalStandard.Text = ""
            txtOccupationStandard.Text = ""
            txtOtherPropertyRights.Text = ""
            txtLocalStandard.Text = ""
            txtEnterpriseStandard.Text = ""
        Else
            e.Handled = True
        End If

    End Sub
    Private Sub txtApply_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtApply.KeyPress
        CheckInputIsInteger(sender, e, 10)
    End Sub
#End Region

#Region "数据操作相关函数"

    ''' <summary>
    ''' 初始化界面
    ''' </summary>
    Public Sub New()
        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        init()
        ' Docking is set after init, so the panel fills its host once it has been loaded.
        Me.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Nothing is written unless every check passes. Cancel then disables the boxes and reloads
    ''' them from the bookmarks, so the panel shows what the document now holds.
    ''' </summary>
    Public Function Save() As Boolean Implements IUserControl.Save
        ' Check shows its own message, so a False return needs no further feedback from the
        ' caller.
        If Check() Then
            InsertToWord()
            Cancel()
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks stop at the first failing field, show one message and focus the field. Dates are
    ''' optional and only checked when something is entered.
    ''' </summary>
    Private Function Check() As Boolean
        ' The names, subject heading and recommendation number are trimmed before the empty test.
        ' The recommendation unit, subject 1, review group and source are tested untrimmed.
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
            ' Same shape as in UcCommonBaseInfo: "360-", two characters, a hyphen, eight characters.
            Dim regex As New Regex("^360-(.{2})-(.{8})$")
            ' Example: "360-14-20020019" splits into "14" and "20020019" and passes.
            ' "360-14-2002001" fails because its last part has only seven characters. Each dot
            ' accepts any character, so letters pass as well.
            If Not regex.Match(txtResultsNo.Text).Success Then
                MsgBox("成果登记号 格式不正确", MsgBoxStyle.OkOnly, "提示")
                Return False
            End If
        End If
        If Not IsEmpty(txtRecTime.Text) Then
            If Not IsDate(txtRecTime.Text) Then
                MsgBox("推荐时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                txtRecTime.Focus()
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
        If IsEmpty(txtSource.Text) Then
            MsgBox("任务来源 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtSource.Focus()
            Return False
        End If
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
        ' Equal dates pass; only a start after completion is rejected.
        If Not IsEmpty(txtStartTime.Text) And Not IsEmpty(txtComplete.Text) Then
            ' Parsing can only be reached after IsDate has accepted both texts above. Example: a
            ' start of 2014-05-01 and a completion of 2014-03-01 are rejected, with focus on the
            ' start box.
            Dim startTime As Date = Date.Parse(txtStartTime.Text)
            Dim endTime As Date = Date.Parse(txtComplete.Text)
            If startTime > endTime Then
                MsgBox("起始时间大于完成时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                txtStartTime.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes back every bookmark init reads. The Chinese name, subject 1, code 1 and the review
    ''' group also go to a second bookmark, as in UcCommonBaseInfo; init reads only one of each.
    ''' </summary>
    Private Sub InsertToWord()
        ' The name, heading, recommendation number and result number are stored trimmed, the same
        ' way Check tested them. Every later field is written exactly as typed.
        InputDocByBookmark("项目名称中文名", Trim(txtChineseName.Text))
        InputDocByBookmark("项目名称", Trim(txtChineseName.Text))
        InputDocByBookmark("项目名称英文名", Trim(txtEnglishName.Text))
        InputDocByBookmark("主题词", Trim(txtSubHeading.Text))
        InputDocByBookmark("推荐号", Trim(txtRecNo.Text))
        InputDocByBookmark("成果登记号", Trim(txtResultsNo.Text))
        InputDocByBookmark("推荐单位", txtRecUnit.Text)
        InputDocByBookmark("推荐时间", txtRecTime.Text)
        '学科分类/代码
        InputDocByBookmark("学科分类名称1", txtSubject1.Text)
        InputDocByBookmark("学科名称", txtSubject1.Text)
        InputDocByBookmark("学科分类代码1", txtCode1.Text)
        InputDocByBookmark("学科代码", txtCode1.Text)
        InputDocByBookmark("学科分类名称2", txtSubject2.Text)
        InputDocByBookmark("学科分类代码2", txtCode2.Text)
        '学科评审组/代码
        InputDocByBookmark("学科评审组", txtReviewGroup.Text)
        InputDocByBookmark("学科评审组代码", lblReviewGroup.Text)
        InputDocByBookmark("学科评审组名称", txtReviewGroup.Text)
        '任务来源
        InputDocByBookmark("任务来源", txtSource.Text)
        '代码
        InputDocByBookmark("学校代码", lblRecUnitCode.Text)
        ' The code labels are written as they stand. No handler in this panel types into them, and
        ' Cancel reloads them through init after a save.
        InputDocByBookmark("任务来源代码", lblSourceCode.Text)

        InputDocByBookmark("所属科学技术领域", txtTechnicalField.Text)
        InputDocByBookmark("具体计划、基金的名称和编号", txtPlanAndFundName.Text)
        ' The patent counts and the property-right total are stored as the digit text the boxes
        ' hold. An empty box writes an empty string.
        InputDocByBookmark("授权", txtWarrant.Text)
        InputDocByBookmark("申请", txtApply.Text)
        InputDocByBookmark("起始", txtStartTime.Text)
        InputDocByBookmark("完成", txtComplete.Text)
        InputDocByBookmark("授权的其他知识产权", txtPropertyRight.Text)
        '所获标准 国际标准/国家标准/行业标准/地方标准/企业标准/其他标准
        InputDocByBookmark("国际标准", txtInternationalStandard.Text)
        InputDocByBookmark("国家标准", txtNationalStandard.Text)
        InputDocByBookmark("行业标准", txtOccupationStandard.Text)
        InputDocByBookmark("地方标准", txtLocalStandard.Text)
        InputDocByBookmark("企业标准", txtEnterpriseStandard.Text)
        InputDocByBookmark("其他知识产权", txtOtherPropertyRights.Text)
    End Sub

    ''' <summary>
    ''' Boxes are disabled before the reload. Because init overwrites both the boxes and
    ''' g_ProjectBasicInfo, any unsaved edits are discarded.
    ''' </summary>
    Public Sub Cancel() Implements IUserControl.Cancel
        setEnabled(False)
        init()
    End Sub

    ''' <summary>
    ''' The current entry of _UCStateTables is replaced with the result of its EditClick. Cancel and
    ''' Save do not touch that table.
    ''' </summary>
    Public Sub Edit() Implements IUserControl.Edit
        setEnabled(True)
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick
    End Sub
    ''' <summary>
    ''' The panel holds one fixed record. Add reports success without changing anything, and the row
    ''' members below have no effect.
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
    ''' There are no rows to count, so the result is always 0.
    ''' </summary>
    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        Return 0

    End Function
    ''' <summary>
    ''' Only TextBoxes are switched. The walk covers the direct children of TableLayoutPanel1 and
    ''' one level inside any Panel among them, so deeper boxes are missed by the walk. The six
    ''' standard boxes are set explicitly afterwards, so they follow the same state wherever they
    ''' sit.
    ''' </summary>
    Private Sub setEnabled(enable As Boolean)
        For Each Ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf Ctrl Is Panel Then
                For Each subCtrl As Control In Ctrl.Controls
                    If TypeOf subCtrl Is TextBox Then
                        subCtrl.Enabled = enable
                    End If
                Next
            Else
                If TypeOf Ctrl Is TextBox Then
                    Ctrl.Enabled = enable
                End If
            End If
        Next
        txtInternationalStandard.Enabled = enable
        txtNationalStandard.Enabled = enable
        txtOccupationStandard.Enabled = enable
        txtLocalStandard.Enabled = enable
        txtEnterpriseStandard.Enabled = enable
        txtOtherPropertyRights.Enabled = enable
    End Sub
#End Region
    ''' <summary>
    ''' The hint describes the format that Check's regex enforces for the prefix, the hyphens and
    ''' the part lengths.
    ''' </summary>
    Private Sub txtResultsNo_GotFocus(sender As Object, e As EventArgs) Handles txtResultsNo.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "请填写成果登记号（如360-14-20020019），" _
            & "其中前4位为""360-""，第5-6位为年份，第8位为项目类型""1为基础理论和软科学，2为应用技术""。" _
            & "第9-11位为学校代码，后4位为流水号。"
    End Sub

    ''' <summary>
    ''' The second subject can only be cleared from the keyboard. Backspace empties both the name
    ''' and code boxes, and every other key is suppressed, so new values must come from outside the
    ''' keyboard.
    ''' </summary>
    Private Sub txtSubject2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSubject2.KeyPress
        If e.KeyChar = Chr(Keys.Back) Then
            txtSubject2.Text = ""
            txtCode2.Text = ""
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' The name, heading, number and field boxes pass each keystroke to CheckInputMaxBytes. Four of
    ''' them also trim their text in TextChanged, further down.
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

    Private Sub txtTechnicalField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTechnicalField.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    ''' <summary>
    ''' Integer-only input keeps the CLng calls in computeProjectRight working on digit text.
    ''' </summary>
    Private Sub txtInternationalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInternationalStandard.KeyPress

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
    ''' <summary>
    ''' The total box and all six breakdown boxes recompute on leaving focus. computeProjectRight
    ''' itself decides whether to act.
    ''' </summary>
    Private Sub txtPropertyRight_LostFocus(sender As Object, e As EventArgs) Handles txtPropertyRight.LostFocus
        computeProjectRight()
    End Sub
    Private Sub txtOccupationStandard_LostFocus(sender As Object, e As EventArgs) Handles txtOccupationStandard.LostFocus
        computeProjectRight()
    End Sub

    Private Sub txtNationalStandard_LostFocus(sender As Object, e As EventArgs) Handles txtNationalStandard.LostFocus
        computeProjectRight()
    End Sub

    Private Sub txtInternationalStandard_LostFocus(sender As Object, e As EventArgs) Handles txtInternationalStandard.LostFocus
        computeProjectRight()
    End Sub

    Private Sub txtLocalStandard_LostFocus(sender As Object, e As EventArgs) Handles txtLocalStandard.LostFocus
        computeProjectRight()
    End Sub

    Private Sub txtEnterpriseStandard_LostFocus(sender As Object, e As EventArgs) Handles txtEnterpriseStandard.LostFocus
        computeProjectRight()
    End Sub
    Private Sub txtOtherPropertyRights_LostFocus(sender As Object, e As EventArgs) Handles txtOtherPropertyRights.LostFocus
        computeProjectRight()
    End Sub

    ''' <summary>
    ''' Does nothing while any of the six breakdown boxes contains focus. It acts only when focus is
    ''' outside all of them, then writes the sum into the total box and hides the panel.
    ''' </summary>
    Private Sub computeProjectRight()
        If txtInternationalStandard.ContainsFocus = False And txtNationalStandard.ContainsFocus = False And txtOccupationStandard.ContainsFocus = False And txtLocalStandard.ContainsFocus = False And txtEnterpriseStandard.ContainsFocus = False And txtOtherPropertyRights.ContainsFocus = False Then
            Dim internationalStandard As String = txtInternationalStandard.Text
            Dim nationStandard As String = txtNationalStandard.Text
            Dim occupationStandard As String = txtOccupationStandard.Text
            Dim localStandard As String = txtLocalStandard.Text
            Dim enterpriseStandard As String = txtEnterpriseStandard.Text
            Dim otherPropertyRights As String = txtOtherPropertyRights.Text
            ' A Long is used so that six counts can be summed without overflowing an Integer.
            Dim num As Long = 0
            ' Empty boxes are skipped. Example: international "2", national "3" and the rest empty
            ' give num = 5, so the total box shows "5".
            If Not IsEmpty(internationalStandard) Then num += CLng(internationalStandard)
            If Not IsEmpty(nationStandard) Then num += CLng(nationStandard)
            If Not IsEmpty(occupationStandard) Then num += CLng(occupationStandard)
            If Not IsEmpty(localStandard) Then num += CLng(localStandard)
            If Not IsEmpty(enterpriseStandard) Then num += CLng(enterpriseStandard)
            If Not IsEmpty(otherPropertyRights) Then num += CLng(otherPropertyRights)
            txtPropertyRight.Text = CStr(num)
            pnlStandard.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The three date boxes swallow Enter so the key adds nothing to the date text. All other keys
    ''' pass through, and their format is checked only in Check.
    ''' </summary>
    Private Sub txtRecTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecTime.KeyPress
        If e.KeyChar = Chr(Keys.Return) Then e.Handled = True
    End Sub

    Private Sub txtStartTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStartTime.KeyPress
        If e.KeyChar = Chr(Keys.Return) Then e.Handled = True
    End Sub

    Private Sub txtComplete_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComplete.KeyPress
        If e.KeyChar = Chr(Keys.Return) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Runs on every text change, including assignments made by init. The text is replaced with
    ''' bSubstring of itself, limited by the box's MaxLength.
    ''' </summary>
    Private Sub txtChineseName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChineseName.TextChanged
        Dim txt As TextBox = DirectCast(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub

    Private Sub txtEnglishName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnglishName.TextChanged
        Dim txt As TextBox = DirectCast(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub
    Private Sub txtSubHeading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubHeading.TextChanged
        Dim txt As TextBox = DirectCast(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub
    Private Sub txtTechnicalField_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTechnicalField.TextChanged
        Dim txt As TextBox = DirectCast(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)
    End Sub
    ''' <summary>
    ''' Shows the remaining allowance as MaxLength minus Text.Length, counted in characters.
    ''' Example: with MaxLength 300 and 120 characters typed, the label reads 180.
    ''' </summary>
    Private Sub txtPlanAndFundName_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPlanAndFundName.KeyUp
        Dim maxNum As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim labelText As String = "计划、基金名称和编号：（限输入" & maxNum.ToString & "字）"
        Me.Label22.Text = labelText
    End Sub
    ''' <summary>
    ''' The same label update runs on TextChanged, so loading text in init and pasting also refresh
    ''' the count, not only key releases.
    ''' </summary>
    Private Sub txtPlanAndFundName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.TextChanged
        Dim maxNum As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim labelText As String = "计划、基金名称和编号：（限输入" & maxNum.ToString & "字）"
        Me.Label22.Text = labelText

    End Sub
End Class

''' <summary>
''' Edits a project's basic information, which is stored in named bookmarks of a Word document. init
''' reads each bookmark into the shared g_ProjectBasicInfo object and the code labels, then copies
''' those values into the text boxes. Save runs Check first and then writes every field back through
''' InputDocByBookmark. It then calls Cancel, which disables the text boxes and reloads them from
''' the document. Focus and click handlers set the shared hint label and tell SetSelectedCtrl and
''' getNode which controls a code-tree pick should fill, while key and text handlers limit input
''' length and keep the remaining-character label current.
''' </summary>
Public Class UcReportNaturalScienceBaseInfo
    Implements IUserControl

    ''' <summary>
    ''' 判断控件里的值是否输入正确
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Check() As Boolean
        ' Checks run in screen order and stop at the first failure, which shows a message and
        ' moves focus to that field, so the user fixes one field at a time. Only the first four
        ' fields are trimmed before the empty test.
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
        ' Date fields are optional. They are tested with IsDate only when text is present, so an
        ' empty recommendation, start or completion time passes.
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
        If IsEmpty(txtCountryReviewGroup.Text) Then
            MsgBox("国家奖学科评审组 不能为空", MsgBoxStyle.OkOnly, "提示")
            txtCountryReviewGroup.Focus()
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

        ' This only runs when both dates are filled in, and both have already passed IsDate above,
        ' so DateTime.Parse is given text IsDate accepted. For example, start 2014-05-01 and
        ' completion 2014-01-01 give Compare > 0 and are rejected. Equal dates give 0 and pass.
        If (Not IsEmpty(txtStartTime.Text)) And (Not IsEmpty(txtComplete.Text)) Then
            Dim startTime As DateTime = DateTime.Parse(txtStartTime.Text)
            Dim completeTime As DateTime = DateTime.Parse(txtComplete.Text)
            If DateTime.Compare(startTime, completeTime) > 0 Then
                MsgBox("起始时间大于完成时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                txtStartTime.Focus()
                Return False
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' 保存项目基本信息
    ''' </summary>
    ''' <remarks></remarks>
    Public Function Save() As Boolean Implements IUserControl.Save
        ' The values are written to the document only after every check passes. Cancel then
        ' disables editing and re-reads the bookmarks, so the form shows what the document now
        ' holds. On failure, nothing is written and the controls stay editable.
        If Check() Then
            InsertToWord()
            Cancel()
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' 将项目基本信息输入到word里
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InsertToWord()
        ' Several values go to more than one bookmark (Chinese name, subject 1 name and code,
        ' review group name). A bookmark added to the template must be written here and read in
        ' init, or its value will not survive a save and reload.
        InputDocByBookmark("项目名称中文名", Trim(txtChineseName.Text))
        InputDocByBookmark("项目名称", Trim(txtChineseName.Text))
        InputDocByBookmark("项目名称英文名", Trim(txtEnglishName.Text))
        InputDocByBookmark("主题词", Trim(txtSubHeading.Text))
        InputDocByBookmark("推荐号", Trim(txtRecNo.Text))
        InputDocByBookmark("推荐单位", txtRecUnit.Text)
        InputDocByBookmark("推荐时间", txtRecTime.Text)
        InputDocByBookmark("学科分类名称1", txtSubject1.Text)
        InputDocByBookmark("学科名称", txtSubject1.Text)
        InputDocByBookmark("学科分类代码1", txtCode1.Text)
        InputDocByBookmark("学科代码", txtCode1.Text)
        InputDocByBookmark("学科评审组", txtReviewGroup.Text)
        InputDocByBookmark("学科评审组代码", lblReviewGroup.Text)
        InputDocByBookmark("学科评审组名称", txtReviewGroup.Text)
        InputDocByBookmark("国家奖学科评审组", txtCountryReviewGroup.Text)

        ' The code bookmarks are taken from the code labels. These are filled by init or by picks
        ' in the code tree, not typed, so they hold whatever code was last set for the matching
        ' field.
        InputDocByBookmark("任务来源", txtSource.Text)

        InputDocByBookmark("学校代码", lblRecUnitCode.Text)
        InputDocByBookmark("任务来源代码", lblSourceCode.Text)
        InputDocByBookmark("国家奖学科评审组代码", lblCountryReviewGroup.Text)

        InputDocByBookmark("学科分类名称2", txtSubject2.Text)
        InputDocByBookmark("学科分类代码2", txtCode2.Text)
        InputDocByBookmark("所属科学技术领域", txtTechnicalField.Text)
        InputDocByBookmark("具体计划、基金的名称和编号", txtPlanAndFundName.Text)
        InputDocByBookmark("起始", txtStartTime.Text)
        InputDocByBookmark("完成", txtComplete.Text)
    End Sub

    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' init must run after InitializeComponent because it writes into the designer-created
        ' controls.
        init()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.Dock = DockStyle.Fill
        ' The counter label shows MaxLength minus the current length. For example, a MaxLength of
        ' 600 with 150 characters loaded gives "限输入450字". The KeyUp and TextChanged handlers
        ' repeat this calculation as the text changes.
        Dim len As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim str As String = "计划、基金名称和编号：（限输入" & len.ToString & "字）"
        Me.Label22.Text = str
    End Sub
    ''' <summary>
    ''' 界面初始化，从word里获取值
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub init()
        ' Any exception ends loading and shows its message. Fields after the failing read keep
        ' their earlier text.
        Try
            ' The bookmarks are first copied into the shared g_ProjectBasicInfo object, so other
            ' code reading that object sees the document values, and only then into the text
            ' boxes. The review group is read from the "学科评审组名称" bookmark, one of the two that
            ' InsertToWord writes it to.
            g_ProjectBasicInfo.ChName = GetBookmarkContent("项目名称中文名")
            g_ProjectBasicInfo.EnName = GetBookmarkContent("项目名称英文名")
            g_ProjectBasicInfo.SubHeading = GetBookmarkContent("主题词")
            g_ProjectBasicInfo.RecommendNo = GetBookmarkContent("推荐号")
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
            g_ProjectBasicInfo.StartTime = GetBookmarkContent("起始")
            g_ProjectBasicInfo.Complete = GetBookmarkContent("完成")
            g_ProjectBasicInfo.CountryReviewGroup = GetBookmarkContent("国家奖学科评审组")

            ' The code labels are set straight from their bookmarks and are not kept in
            ' g_ProjectBasicInfo.
            lblRecUnitCode.Text = GetBookmarkContent("学校代码")
            lblReviewGroup.Text = GetBookmarkContent("学科评审组代码")
            lblSourceCode.Text = GetBookmarkContent("任务来源代码")
            lblCountryReviewGroup.Text = GetBookmarkContent("国家奖学科评审组代码")

            ' Assigning Text here raises the TextChanged handlers, so the length-limited fields
            ' are passed through bSubstring and the counter label is refreshed during loading.
            txtChineseName.Text = g_ProjectBasicInfo.ChName
            txtEnglishName.Text = g_ProjectBasicInfo.EnName
            txtSubHeading.Text = g_ProjectBasicInfo.SubHeading
            txtRecNo.Text = g_ProjectBasicInfo.RecommendNo
            txtRecUnit.Text = g_ProjectBasicInfo.RecommendUnit
            txtRecTime.Text = g_ProjectBasicInfo.RecommendTime
            txtSubject1.Text = g_ProjectBasicInfo.SubjectName1
            txtCode1.Text = g_ProjectBasicInfo.SubjectCode1
            txtSubject2.Text = g_ProjectBasicInfo.SubjectName2
            txtCode2.Text = g_ProjectBasicInfo.SubjectCode2
            txtReviewGroup.Text = g_ProjectBasicInfo.ReviewGroup
            txtCountryReviewGroup.Text = g_ProjectBasicInfo.CountryReviewGroup
            txtSource.Text = g_ProjectBasicInfo.Source
            txtTechnicalField.Text = g_ProjectBasicInfo.TechnicalField
            txtPlanAndFundName.Text = g_ProjectBasicInfo.PlanAndFundName
            txtStartTime.Text = g_ProjectBasicInfo.StartTime
            txtComplete.Text = g_ProjectBasicInfo.Complete

            ' The loaded task source seeds g_multipleChooseStr, which txtSource_Click splits on
            ' ";" to pre-check the code tree nodes.
            g_multipleChooseStr = g_ProjectBasicInfo.Source

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtChineseName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChineseName.Click
        ' Free-text fields pass Nothing to SetSelectedCtrl, so a code-tree pick made while they
        ' are active has no target control.
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "项目名称中一般不得用xx研究、企业名称等字样。项目名称字数（含符号）不超过30 个汉字，英文不超过200个字符。"
    End Sub

    Private Sub txtEnglishName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnglishName.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "项目名称中一般不得用xx研究、企业名称等字样。项目名称字数（含符号）不超过30 个汉字，英文不超过200个字符。"
    End Sub

    Private Sub txtSubHeading_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubHeading.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按《国家汉语主题词表》填写3个至7个与推荐项目技术内容密切相关的主题词，每个词语间应加""；""号。"
    End Sub

    Private Sub txtRecNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRecNo.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "请填写推荐单位提供的8位推荐号（如0001-101）。其中前4位为学校代码，第6位为奖种代码(如果奖种为字母，字母必须大写)，后两位为顺序号。"
    End Sub

    Private Sub txtRecUnit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecUnit.GotFocus
        ' The recommending unit is filled from the code tree: the text box gets the name and
        ' lblRecUnitCode gets the code. The control's Tag is passed to getNode.
        SetSelectedCtrl(txtRecUnit, lblRecUnitCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim mTag As String = CType(txtRecUnit.Tag, String)
        getNode(mTag, g_tvCode, Nothing, False)

    End Sub

    Private Sub txtRecTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRecTime.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtSubject1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject1.GotFocus
        ' Subject 1 pairs its name box with the txtCode1 text box rather than a label, so the
        ' subject code is both written to the document and shown as editable text.
        SetSelectedCtrl(txtSubject1, txtCode1, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim mTag As String = CType(txtSubject1.Tag, String)
        getNode(mTag, g_tvCode, Nothing, True)

    End Sub

    Private Sub txtSubject2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject2.GotFocus
        SetSelectedCtrl(txtSubject2, txtCode2, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim mTag As String = CType(txtSubject1.Tag, String)
        getNode(mTag, g_tvCode, Nothing, True)
    End Sub

    Private Sub txtReviewGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReviewGroup.GotFocus
        ' The review group name goes to txtReviewGroup and its code to lblReviewGroup.
        ' InsertToWord later writes the code to the "学科评审组代码" bookmark.
        SetSelectedCtrl(txtReviewGroup, lblReviewGroup, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim mTag As String = CType(txtReviewGroup.Tag, String)
        getNode(mTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtCountryReviewGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCountryReviewGroup.GotFocus
        ' Despite its name, this handler is wired to GotFocus, not Click.
        SetSelectedCtrl(txtCountryReviewGroup, lblCountryReviewGroup, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim mTag As String = CType(txtCountryReviewGroup.Tag, String)
        getNode(mTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtTechnicalField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTechnicalField.Click
        ' The technical field box is passed as the selected control, but with no code target,
        ' unlike the other free-text fields.
        SetSelectedCtrl(txtTechnicalField, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过50个字。"
    End Sub

    Private Sub txtSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSource.Click
        ' The caret is moved to the start of the text before the tree is set up for this field.
        txtSource.SelectionStart = 0
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。A1、国家科技攻关计划，A2、863计划，A3、973计划，A4、其他计划；B.部委计划；C.省、市、自治区计划；D1、国家自然科学基金，D2、其他基金；E.企业；F.国际合作；G.非职务； H.自选；I.其他； -般不超过200个字符。"

        ' Task source is the only field that passes True as the third argument. It is also the
        ' only one whose earlier choices are re-checked in the tree below.
        SetSelectedCtrl(txtSource, lblSourceCode, True, g_tvCode)
        Dim mTag As String = CType(txtSource.Tag, String)
        getNode(mTag, g_tvCode, Nothing, True)
        '已经选了任务来源，将选中节点
        If g_multipleChooseStr <> "" Then
            ' Each ";"-separated entry must equal a node's Text exactly, so surrounding spaces
            ' prevent a match. The loop checks matching leaf nodes under each top-level node and
            ' expands that node if any match. It checks the parent once its matched count equals
            ' its child count. For example, a parent with two children that both appear in the
            ' list reaches count 2 and is checked. A top-level node with no children is checked on
            ' its own exact match.
            Dim aryCheckedList() As String = g_multipleChooseStr.Split(";"c)
            For Each subNode As TreeNode In g_tvCode.Nodes
                ' count is reset for each top-level node but accumulates across all entries in the
                ' list.
                Dim count As Integer = 0
                For Each str As String In aryCheckedList
                    If subNode.Nodes.Count > 0 Then
                        For Each tNode As TreeNode In subNode.Nodes
                            If (str.Equals(tNode.Text)) Then
                                tNode.Checked = True
                                count = count + 1
                            End If
                        Next
                        If count > 0 Then
                            subNode.Expand()
                        End If
                        If count = subNode.Nodes.Count Then
                            subNode.Checked = True
                        End If
                    Else
                        If (str.Equals(subNode.Text)) Then
                            subNode.Checked = True
                        End If
                    End If
                Next
            Next
        End If

    End Sub
    Private Sub txtPlanAndFundName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.Click
        ' The hint states a 300-character limit, while the counter label is driven by the text
        ' box's MaxLength.
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指任务来源中的各类研究开发项目列入计划、基金的名称和编号。要求不超过300 个汉字。"
    End Sub

    Private Sub txtStartTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStartTime.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComplete.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Public Sub Cancel() Implements IUserControl.Cancel
        ' Cancel discards unsaved edits: it locks the text boxes and reloads every value from the
        ' document. Save also calls it after writing.
        setEnabled(False)
        init()
    End Sub

    Public Sub Edit() Implements IUserControl.Edit
        setEnabled(True)
        ' The state returned by EditClick replaces the entry for _CurrentUCIndex in
        ' _UCStateTables, so the holder of that table sees this control as being edited.
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()
    End Sub

    Public Function Add() As Boolean Implements IUserControl.Add
        ' This control holds a single record, so Add reports success without changing anything.
        ' The row operations below have no effect, and GetRowsCount reports 0.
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

    Private Sub setEnabled(ByVal enable As Boolean)
        ' Only text boxes placed directly in TableLayoutPanel1, or one level down inside a Panel,
        ' are toggled. Labels and controls nested deeper keep their current state.
        For Each ctrl As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl Is Panel Then
                For Each ctrl1 As Control In ctrl.Controls
                    If TypeOf ctrl1 Is TextBox Then
                        ctrl1.Enabled = enable
                    End If
                Next
            ElseIf TypeOf ctrl Is TextBox Then
                ctrl.Enabled = enable
            End If
        Next
    End Sub

    Private Sub txtPlanAndFundName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPlanAndFundName.KeyUp
        ' KeyUp and TextChanged both refresh the remaining-character count, so the label stays
        ' current for typed keys and for text set in code.
        Dim len As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim str As String = "计划、基金名称和编号：（限输入" & len.ToString & "字）"
        Me.Label22.Text = str
    End Sub

    Private Sub txtPlanAndFundName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.TextChanged
        Dim len As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim str As String = "计划、基金名称和编号：（限输入" & len.ToString & "字）"
        Me.Label22.Text = str
    End Sub

    Private Sub txtSubject2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSubject2.KeyPress
        ' Subject 2 can only be filled from the code tree. Every key except backspace is
        ' swallowed. Backspace clears both the name and its code, so a stale code is not left
        ' behind, and it is let through with Handled set to False.
        If e.KeyChar = Chr(8) Then '按退格键
            Me.txtSubject2.Text = ""
            Me.txtCode2.Text = ""
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtChineseName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChineseName.KeyPress
        ' The length-limited text boxes route each typed character through CheckInputMaxBytes, and
        ' their TextChanged handlers cover text that arrives without key presses.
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
    Private Sub txtTechnicalField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTechnicalField.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtRecTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecTime.KeyPress
        ' The Enter key is marked handled in the date fields, so the text box does not process it.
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

    Private Sub txtChineseName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChineseName.TextChanged
        ' The text is passed with MaxLength to bSubstring, and the result is stored back. This
        ' also covers text assigned by init, which raises no KeyPress.
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub

    Private Sub txtEnglishName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnglishName.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub

    Private Sub txtSubHeading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubHeading.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub
    Private Sub txtRecNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRecNo.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub

    Private Sub txtTechnicalField_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTechnicalField.TextChanged
        ' The same limit applies to the technical field, matching its KeyPress handler above.
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub
End Class

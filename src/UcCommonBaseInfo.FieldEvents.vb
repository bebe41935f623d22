' Drives the field-level behaviour of a base-information entry control: focus, click and key
' events on each box update the shared hint label g_lblHint and call SetSelectedCtrl with the
' shared tree g_tvCode. For coded fields, the handler passes the box and its code label, then
' calls getNode with a text taken from a Tag. Name-like boxes are limited by CheckInputMaxBytes on
' key press and bSubstring on text change, and count boxes by CheckInputIsInteger. The six
' component count boxes are summed into txtPropertyRight, whose click shows pnlStandard and whose
' sum hides it again. The IUserControl members are stubs that return fixed values.
Partial Public Class UcCommonBaseInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

#Region "txtSubject2 获得焦点时，显示标准代码的TreeView"
    ''' <summary>
    ''' The subject box is filled only from the tree, because its KeyPress handler blocks typing.
    ''' The node lookup uses the Tag of txtSubject1, not of this box, so the tree is located from
    ''' the first subject's stored value.
    ''' </summary>
    Private Sub txtSubject2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject2.GotFocus
        SetSelectedCtrl(txtSubject2, txtCode2, False, g_tvCode)

        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim nodetext As String = CType(Me.txtSubject1.Tag, String)
        ' The final True passed here matches the txtSource handler; the other single-choice coded
        ' fields pass False.
        getNode(nodetext, g_tvCode, Nothing, True)
    End Sub
#End Region

#Region "txtPublish 获得焦点时，显示标准代码的TreeView"
    ''' <summary>
    ''' Same pattern as the other coded fields: bind this box and its code label to the tree, show
    ''' the hint, then locate the node whose key is kept in this box's Tag.
    ''' </summary>
    Private Sub txtPublish_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPublish.GotFocus
        SetSelectedCtrl(txtPublish, lblPublishCode, False, g_tvCode)

        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim st As String = CType(Me.txtPublish.Tag, String)
        getNode(st, g_tvCode, Nothing, False)
    End Sub
#End Region

#Region "txtSecrecyLevel 获得焦点时，显示标准代码的TreeView"
    ''' <summary>
    ''' The secrecy level is picked from the code tree, with its code shown in lblSecrecyLevelCode;
    ''' the lookup key is read from this box's Tag.
    ''' </summary>
    Private Sub txtSecrecyLevel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecrecyLevel.GotFocus
        SetSelectedCtrl(txtSecrecyLevel, lblSecrecyLevelCode, False, g_tvCode)

        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim st As String = CType(Me.txtSecrecyLevel.Tag, String)
        getNode(st, g_tvCode, Nothing, False)
    End Sub
#End Region

#Region "txtSecretDate 单击事件"
    ''' <summary>
    ''' Plain text fields pass Nothing for both target controls, so a later tree click has no box
    ''' bound by this handler. The date boxes also swallow Enter in their KeyPress handlers.
    ''' </summary>
    Private Sub txtSecretDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecretDate.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub
#End Region

#Region "txtSecReviewMechanism 单击事件"
    ''' <summary>
    ''' The hint asks for the approving department and about 20 characters; the actual limit is set
    ''' by MaxLength through CheckInputMaxBytes and bSubstring.
    ''' </summary>
    Private Sub txtSecReviewMechanism_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecReviewMechanism.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指有权审定批准项目密级的上级主管部门。－般不超过20个字。"
    End Sub
#End Region


#Region "txtReviewGroup 获得焦点时，显示标准代码的TreeView"
    ''' <summary>
    ''' The review group is chosen from the code tree, with its code shown in lblReviewGroup; the
    ''' key comes from this box's Tag.
    ''' </summary>
    Private Sub txtReviewGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReviewGroup.GotFocus
        SetSelectedCtrl(txtReviewGroup, lblReviewGroup, False, g_tvCode)
        g_lblHint.Text = "参看推荐书填写说明。"
        Dim st As String = CType(Me.txtReviewGroup.Tag, String)
        getNode(st, g_tvCode, Nothing, False)
    End Sub
#End Region

#Region "txtIndustry 获得焦点时，显示标准代码的TreeView"
    ''' <summary>
    ''' The industry field uses letter codes rather than numeric ones, but it follows the same tree
    ''' flow as the other coded fields.
    ''' </summary>
    Private Sub txtIndustry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIndustry.GotFocus
        SetSelectedCtrl(txtIndustry, lblIndustryCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边字母为代码，对应汉字为填写内容），鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim st As String = CType(Me.txtIndustry.Tag, String)
        getNode(st, g_tvCode, Nothing, False)
    End Sub
#End Region

#Region "txtTechnicalField 单击事件"
    ''' <summary>
    ''' Unlike the other plain fields, this passes the box itself as the target with no code label.
    ''' </summary>
    Private Sub txtTechnicalField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTechnicalField.Click
        SetSelectedCtrl(Me.txtTechnicalField, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过50个字。"
    End Sub
#End Region

#Region ""

    ''' <summary>
    ''' The only multi-select coded field: it passes True to both SetSelectedCtrl and getNode, then
    ''' restores check marks from g_multipleChooseStr. SelectionStart is reset to 0 first so the
    ''' caret sits at the start of the text.
    ''' </summary>
    Private Sub txtSource_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSource.Click
        txtSource.SelectionStart = 0
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。A1、国家科技攻关计划，A2、863计划，A3、973计划，A4、其他计划；B.部委计划；C.省、市、自治区计划；D1、国家自然科学基金，D2、其他基金；E.企业；F.国际合作；G.非职务； H.自选；I.其他； -般不超过200个字符。"
        SetSelectedCtrl(txtSource, lblSourceCode, True, g_tvCode)
        Dim st As String = CType(Me.txtSource.Tag, String)
        getNode(st, g_tvCode, Nothing, True)

        ' An empty selection string leaves the tree's check states untouched. Check marks are only
        ' ever set to True here and never cleared.
        If g_multipleChooseStr <> "" Then
            Dim arr() As String
            ' Items are split on the ASCII semicolon, and each item must equal a node's Text
            ' exactly (String.Equals is case-sensitive).
            arr = g_multipleChooseStr.Split(";"c)
            Dim pNode As TreeNode
            Dim cNode As TreeNode
            Dim num As Integer
            Dim items() As String

            Dim level1_str As String '一级节点中文内容

            ' Only two levels are examined: top-level nodes and their direct children.
            For Each pNode In g_tvCode.Nodes
                ' num is reset per parent but not per item, so it counts matched children across
                ' all items. Example: for items {"A1","A2"} and a parent whose two children are A1
                ' and A2, num is 1 after A1, which expands the parent, and 2 after A2, which
                ' equals Count and checks the parent.
                num = 0 '一级节点的二级节点个数
                items = arr

                For Each level1_str In items
                    If pNode.Nodes.Count > 0 Then
                        ' Every child is compared, so one item can match several children that
                        ' share the same text.
                        For Each cNode In pNode.Nodes
                            If level1_str.Equals(cNode.Text) Then
                                cNode.Checked = True
                                num += 1
                            End If
                        Next
                        If num > 0 Then
                            pNode.Expand()
                        End If
                        ' This test runs after each item, so the parent becomes checked as soon as
                        ' the running total reaches its child count.
                        If num = pNode.Nodes.Count Then
                            pNode.Checked = True
                        End If
                    Else
                        If level1_str.Equals(pNode.Text) Then
                            pNode.Checked = True
                        End If
                    End If
                Next
            Next
        End If

    End Sub
#End Region

#Region "txtPlanAndFundName 单击事件"
    ''' <summary>
    ''' No tree is bound. Label22 shows the remaining length, updated by the KeyUp and TextChanged
    ''' handlers below.
    ''' </summary>
    Private Sub txtPlanAndFundName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指任务来源中的各类研究开发项目列入计划、基金的名称和编号。要求不超过300 个汉字。"
    End Sub
#End Region

#Region "txtWarrant 单击事件"
    ''' <summary>
    ''' The patent count box accepts integer input only, through CheckInputIsInteger in its KeyPress
    ''' handler.
    ''' </summary>
    Private Sub txtWarrant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWarrant.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的已授权发明专利数。列入计数的专利应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
    End Sub
#End Region

#Region "txtApply 单击事件"
    Private Sub txtApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApply.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "申请"
    End Sub
#End Region

#Region "txtStartTime 单击事件"
    Private Sub txtStartTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStartTime.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub
#End Region

#Region "txtPropertyRight 单击事件"
    ''' <summary>
    ''' The total is not typed here: it is the sum of the six component boxes on pnlStandard. The
    ''' panel is shown on each click and hidden by computeProjectRight.
    ''' </summary>
    Private Sub txtPropertyRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPropertyRight.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的除发明专利外其他授权的知识产权数，如授权的软件著作权、集成电路布图设计权、植物新品种权等等。列入计数的知识产权应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
        Me.pnlStandard.Show()
    End Sub
#End Region

#Region "txtComplete 单击事件"
    ''' <summary>
    ''' Completion date, with the same YYYY-MM-DD hint as the other date boxes.
    ''' </summary>
    Private Sub txtComplete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComplete.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub
#End Region

#Region "实现子UserControl必须实现的添加、删除、上移、下移函数，放回当前Row数，不类型各异暂不实现。"
    ''' <summary>
    ''' Stub implementations: Add always reports success, Del and the move methods do nothing, and
    ''' GetRowsCount always returns 0.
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
#End Region


    ''' <summary>
    ''' The secrecy term box only sets the hint; its hint caps the term at 100 whole years.
    ''' </summary>
    Private Sub nudSecrecyTerm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudSecrecyTerm.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指定密审查机构批准的保密年限（填写整数年限），最高保密年限100年"
    End Sub


    ''' <summary>
    ''' The third argument, 10, is passed the same way by every integer count box in this file.
    ''' </summary>
    Private Sub txtWarrant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWarrant.KeyPress
        CheckInputIsInteger(sender, e, 10)
    End Sub

    ''' <summary>
    ''' Backspace empties the total and all six components together, so the sum cannot drift from
    ''' its parts. Any other key is swallowed, which makes the box read-only from the keyboard apart
    ''' from this reset.
    ''' </summary>
    Private Sub txtPropertyRight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPropertyRight.KeyPress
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

    Private Sub txtApply_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtApply.KeyPress
        CheckInputIsInteger(sender, e, 10)
    End Sub
    ''' <summary>
    ''' KeyUp and TextChanged both recompute the remaining length as MaxLength minus the current
    ''' length. For example, with MaxLength 300 and 120 characters typed, the label reads 180.
    ''' </summary>
    Private Sub txtPlanAndFundName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPlanAndFundName.KeyUp
        Dim count As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Label22.Text = "计划、基金名称和编号：（限输入" + count.ToString + "字）"
    End Sub

    Private Sub txtPlanAndFundName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlanAndFundName.TextChanged
        Dim count As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Label22.Text = "计划、基金名称和编号：（限输入" + count.ToString + "字）"

    End Sub

    ''' <summary>
    ''' Backspace clears both the subject name and its code, so neither is left without the other.
    ''' Every other key is blocked, so the value can only come from the tree.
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
    ''' The seven free-text boxes in this group check input length on key press, and their
    ''' TextChanged handlers further down trim the text afterwards.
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
    ''' Each component count box takes integer input only, because computeProjectRight passes its
    ''' text to CLng.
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
    ''' All seven LostFocus handlers recompute the total. computeProjectRight decides whether
    ''' anything actually happens.
    ''' </summary>
    Private Sub txtPropertyRight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPropertyRight.LostFocus
        computeProjectRight()
    End Sub

    Private Sub txtOccupationStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOccupationStandard.LostFocus
        computeProjectRight()
    End Sub

    Private Sub txtNationalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNationalStandard.LostFocus
        computeProjectRight()
    End Sub

    Private Sub txtInternationalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInternationalStandard.LostFocus
        computeProjectRight()
    End Sub

    Private Sub txtLocalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLocalStandard.LostFocus
        computeProjectRight()
    End Sub

    Private Sub txtEnterpriseStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEnterpriseStandard.LostFocus
        computeProjectRight()
    End Sub

    Private Sub txtOtherPropertyRights_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherPropertyRights.LostFocus
        computeProjectRight()
    End Sub

    ''' <summary>
    ''' Sums the six component boxes into txtPropertyRight and hides pnlStandard, but only once
    ''' focus is outside all six boxes. Moving between components therefore keeps the panel open and
    ''' leaves the total unchanged.
    ''' </summary>
    Private Sub computeProjectRight()

        Dim localStandard, enterpriseStandard, otherPropertyRights As String

        ' ContainsFocus is tested on every component box; if any of them holds focus, the method
        ' returns without writing.
        If Not txtInternationalStandard.ContainsFocus And Not txtNationalStandard.ContainsFocus And Not txtOccupationStandard.ContainsFocus And Not txtLocalStandard.ContainsFocus And Not txtEnterpriseStandard.ContainsFocus And Not txtOtherPropertyRights.ContainsFocus Then
            Dim InternationalStandard, NationalStandard, OccupationStandard As String

            InternationalStandard = txtInternationalStandard.Text
            NationalStandard = txtNationalStandard.Text
            OccupationStandard = txtOccupationStandard.Text
            localStandard = txtLocalStandard.Text
            enterpriseStandard = txtEnterpriseStandard.Text
            otherPropertyRights = txtOtherPropertyRights.Text

            ' Empty boxes are skipped. For example, International "2", National empty, Occupation
            ' "1", Local "3" and the rest empty give a total of 6.
            Dim propertyRight As Long = 0

            ' Each value goes through CLng, so every non-empty component must hold text that
            ' converts to a Long, as the ten digits the key filter allows do.
            If Not IsEmpty(InternationalStandard) Then
                propertyRight = propertyRight + CLng(InternationalStandard)
            End If
            If Not IsEmpty(NationalStandard) Then
                propertyRight = propertyRight + CLng(NationalStandard)
            End If
            If Not IsEmpty(OccupationStandard) Then
                propertyRight = propertyRight + CLng(OccupationStandard)
            End If

            If Not IsEmpty(localStandard) Then
                propertyRight = propertyRight + CLng(localStandard)
            End If
            If Not IsEmpty(enterpriseStandard) Then
                propertyRight = propertyRight + CLng(enterpriseStandard)
            End If

            If Not IsEmpty(otherPropertyRights) Then
                propertyRight = propertyRight + CLng(otherPropertyRights)
            End If
            ' The total is written back as text, which is why the box relies on its KeyPress
            ' handler rather than on typing.
            txtPropertyRight.Text = CStr(propertyRight)

            Me.pnlStandard.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Chr(13) is the Enter key's character. Marking it handled keeps Enter out of the date and
    ''' time text.
    ''' </summary>
    Private Sub txtRecTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecTime.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtSecretDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSecretDate.KeyPress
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

    ''' <summary>
    ''' Assigning Text inside TextChanged raises TextChanged again whenever the value changes, so
    ''' bSubstring's result must stay the same when it is applied a second time. The remaining
    ''' handlers repeat this for each free-text box.
    ''' </summary>
    Private Sub txtChineseName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChineseName.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub

    Private Sub txtEnglishName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEnglishName.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub

    Private Sub txtSubHeading_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubHeading.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub

    Private Sub txtRecNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecNo.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub

    Private Sub txtResultsNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtResultsNo.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub

    Private Sub txtTechnicalField_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTechnicalField.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub

    Private Sub txtSecReviewMechanism_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecReviewMechanism.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
    End Sub

End Class

Partial Public Class UcReportTechnicalInventionBaseInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

#Region " Methods "
    'on_click
    Private Sub txtSource_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The caret is moved to the start before the hint and tree are set up.
        txtSource.SelectionStart = 0
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。A1、国家科技攻关计划，A2、863计划，A3、973计划，A4、其他计划；B.部委计划；C.省、市、自治区计划；D1、国家自然科学基金，D2、其他基金；E.企业；F.国际合作；G.非职务； H.自选；I.其他； -般不超过200个字符。"

        ' Only txtSource passes itself, its label and True here. Every other click handler passes
        ' Nothing and False.
        SetSelectedCtrl(txtSource, lblSourceCode, True, g_tvCode)

        Dim curString As String = CStr(txtSource.Tag)

        '遍历所有节点, 选中与curString相匹配的节点
        getNode(curString, g_tvCode, Nothing, True)

        ' Nothing is ticked here when g_multipleChooseStr is empty. This loop only adds ticks and
        ' never clears existing ones.
        If g_multipleChooseStr <> "" Then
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
    Private Sub txtPlanAndFundName_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指任务来源中的各类研究开发项目列入计划、基金的名称和编号。要求不超过300 个汉字。"
    End Sub
    Private Sub txtWarrant_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的已授权发明专利数。列入计数的专利应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
    End Sub
    Private Sub txtApply_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "申请"
    End Sub
    Private Sub txtStartTime_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub
    Private Sub txtPropertyRight_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的除发明专利外其他授权的知识产权数，如授权的软件著作权、集成电路布图设计权、植物新品种权等等。列入计数的知识产权应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
        ' Clicking the total opens the category panel. computeProjectRight hides it again after
        ' the total is recomputed.
        pnlStandard.Show()
    End Sub
    Private Sub txtComplete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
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
    Private Sub nudSecrecyTerm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指定密审查机构批准的保密年限（填写整数年限），最高保密年限100年"
    End Sub

    Private Sub txtWarrant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtPropertyRight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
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
            e.Handled = True
        End If
    End Sub
    Private Sub txtApply_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub
#End Region

    Private Sub txtPlanAndFundName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Remaining count equals MaxLength minus the characters typed. For example, MaxLength 300
        ' with 120 typed shows 180. It counts characters, not bytes.
        Dim inputCharacterNum As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim s As String = "计划、基金名称和编号：（限输入" & inputCharacterNum.ToString & "字）"
        Label22.Text = s
    End Sub

    Private Sub txtPlanAndFundName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    Private Sub txtSubject2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Chr(Keys.Back) Then
            txtSubject2.Text = ""
            txtCode2.Text = ""
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''零星限制输入字节长度的输入控件，其他的请Handle相应的事件
    Private Sub txtChineseName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputMaxBytes(sender, e)
    End Sub
    Private Sub txtEnglishName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputMaxBytes(sender, e)
    End Sub
    Private Sub txtSubHeading_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputMaxBytes(sender, e)
    End Sub
    Private Sub txtRecNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputMaxBytes(sender, e)
    End Sub
    Private Sub txtSecReviewMechanism_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputMaxBytes(sender, e)
    End Sub
    Private Sub txtTechnicalField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputMaxBytes(sender, e)
    End Sub


    ''' <summary>
    ''' 知识产权（专有权）的输入
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtInternationalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtNationalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtOccupationStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtLocalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtEnterpriseStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub
    Private Sub txtOtherPropertyRights_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtPropertyRight_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub
    Private Sub txtOccupationStandard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub
    Private Sub txtNationalStandard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub
    Private Sub txtInternationalStandard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub
    Private Sub txtLocalStandard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub
    Private Sub txtEnterpriseStandard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub
    Private Sub txtOtherPropertyRights_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub

    Private Sub computeProjectRight()
        ' The sum runs only when none of the six category boxes has focus, so moving between them
        ' keeps the panel open. The total is written and the panel hidden only once focus leaves
        ' the whole group.
        If txtInternationalStandard.Focused = False _
            And txtNationalStandard.Focused = False _
            And txtOccupationStandard.Focused = False _
            And txtLocalStandard.Focused = False _
            And txtEnterpriseStandard.Focused = False _
            And txtOtherPropertyRights.Focused = False Then
            Dim intNational As String = txtInternationalStandard.Text
            Dim internat As String = txtNationalStandard.Text
            Dim intSector As String = txtOccupationStandard.Text
            Dim local As String = txtLocalStandard.Text
            Dim locEnter As String = txtEnterpriseStandard.Text
            Dim otherPropertyRights As String = txtOtherPropertyRights.Text
            Dim intProjectRight As Integer = 0
            ' An empty category counts as zero. For example, 2, empty, 3, empty, empty, 1 gives a
            ' total of 6.
            If IsEmpty(intNational) = False Then intProjectRight += CInt(intNational)
            If IsEmpty(internat) = False Then intProjectRight += CInt(internat)
            If IsEmpty(intSector) = False Then intProjectRight += CInt(intSector)
            If IsEmpty(local) = False Then intProjectRight += CInt(local)
            If IsEmpty(locEnter) = False Then intProjectRight += CInt(locEnter)
            If IsEmpty(otherPropertyRights) = False Then intProjectRight += CInt(otherPropertyRights)

            ' This is the only place that writes a number into txtPropertyRight, because its
            ' KeyPress handler swallows every key except Backspace.
            txtPropertyRight.Text = CStr(intProjectRight)
            pnlStandard.Hide()
        End If
    End Sub

    Private Sub txtRecTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Enter is marked handled, so it never reaches the date box as input.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSecretDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtStartTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtComplete_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub

    ''零星限制输入字节长度的输入控件，其他的请Handle相应的事件
    ''有些textbox所设置的MaxLength大于实际允许的字符长度，那需要在textchanged事件中做即时处理，使输入到数据库中的变长字符不会大于实际允许的长度

    Private Sub txtChineseName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim t As TextBox = CType(sender, TextBox)
        ' Reassigning Text here re-enters this handler, so the trimmed text must already be within
        ' the limit for the second pass to leave it unchanged.
        t.Text = bSubstring(t.Text, t.MaxLength)

    End Sub
    Private Sub txtEnglishName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = bSubstring(t.Text, t.MaxLength)

    End Sub
    Private Sub txtSubHeading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = bSubstring(t.Text, t.MaxLength)
    End Sub
    Private Sub txtRecNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = bSubstring(t.Text, t.MaxLength)
    End Sub
    Private Sub txtTechnicalField_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = bSubstring(t.Text, t.MaxLength)
    End Sub
    Private Sub txtSecReviewMechanism_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = bSubstring(t.Text, t.MaxLength)
    End Sub


End Class

Partial Public Class UcReportTechnologyProgressBaseInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    ''' <summary>
    ''' Code fields set the selected control and its code label, then open the code list using the
    ''' node key held in the box's Tag.
    ''' </summary>
    Private Sub txtSecrecyLevel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(txtSecrecyLevel, lblSecrecyLevelCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim strTag As String = txtSecrecyLevel.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtSecretDate_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Plain fields pass Nothing for control and label, then show only a filling hint.
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtSecReviewMechanism_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指有权审定批准项目密级的上级主管部门。－般不超过20个字。"
    End Sub

    Private Sub txtReviewGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(txtReviewGroup, lblReviewGroup, False, g_tvCode)
        g_lblHint.Text = "参看推荐书填写说明。"
        Dim strTag As String = txtReviewGroup.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    ''' <summary>
    ''' Unlike the other code fields, this handler leaves the hint text unchanged.
    ''' </summary>
    Private Sub txtCountryReviewGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(txtCountryReviewGroup, lblCountryReviewGroup, False, g_tvCode)
        Dim strTag As String = txtCountryReviewGroup.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtIndustry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(txtIndustry, lblIndustryCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边字母为代码，对应汉字为填写内容），鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim strTag As String = txtIndustry.Tag
        Call UtilsModule.getNode(strTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtTechnicalField_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Passes the box but no code label, and does not call getNode.
        Call UtilsModule.SetSelectedCtrl(txtTechnicalField, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过50个字。"
    End Sub

    Private Sub txtSource_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        txtSource.SelectionStart = 0
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。A1、国家科技攻关计划，" &
                         "A2、863计划，A3、973计划，A4、其他计划；B.部委计划；C.省、市、自治区计划；D1、国家自然科学基金，D2、其他基金；E.企业；F.国际合作；" &
                         "G.非职务； H.自选；I.其他； -般不超过200个字符。"

        ' Unlike the other code fields, this one passes True to both calls.
        Call UtilsModule.SetSelectedCtrl(txtSource, lblSourceCode, True, g_tvCode)
        Dim strAIM As String = txtSource.Tag
        Call UtilsModule.getNode(strAIM, g_tvCode, Nothing, True)

        ' Ticks the code tree to match the stored choices. This runs after getNode, so it acts on
        ' the nodes getNode leaves in g_tvCode. Entries are split on the ASCII semicolon and must
        ' match node text exactly.
        If g_multipleChooseStr <> "" Then
            Dim CHOOSE_MS() As String = g_multipleChooseStr.Split(";"c)
            For Each myNode As TreeNode In g_tvCode.Nodes
                ' The count is kept per top-level node across all entries, not per entry.
                Dim num As Integer = 0

                For Each str1 As String In CHOOSE_MS
                    If myNode.Nodes.Count > 0 Then
                        For Each childNode As TreeNode In myNode.Nodes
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
                            myNode.Checked = True
                        End If

                    Else
                        ' A top-level node with no children is matched by its own text.
                        If str1.Equals(myNode.Text) Then
                            myNode.Checked = True
                        End If
                    End If

                Next

            Next
        End If

    End Sub

    Private Sub txtPlanAndFundName_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指任务来源中的各类研究开发项目列入计划、基金的名称和编号。要求不超过300 个汉字。"
    End Sub

    Private Sub txtWarrant_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的已授权发明专利数。列入计数的专利应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
    End Sub

    Private Sub txtApply_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "申请"
    End Sub

    Private Sub txtStartTime_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtPropertyRight_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的除发明专利外其他授权的知识产权数，如授权的软件著作权、集成电路布图设计权、植物新品种权等等。列入计数的知识产权应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
        ' Opens the breakdown panel. computeProjectRight hides it again once focus has left all
        ' six part boxes.
        pnlStandard.Show()
    End Sub

    Private Sub txtComplete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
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

    Private Sub nudSecrecyTerm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "指定密审查机构批准的保密年限（填写整数年限），最高保密年限100年"
    End Sub

    Private Sub txtWarrant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' The breakdown boxes and this one share the same integer check with argument 10.
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    ''' <summary>
    ''' The total box takes no typed digits. Backspace clears the total together with all six parts
    ''' so they stay consistent, and every other key is swallowed.
    ''' </summary>
    Private Sub txtPropertyRight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Back) Then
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

    Private Sub txtPlanAndFundName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Shows the characters left. For example, with MaxLength 300 and 120 typed, the label
        ' reads 180. MaxLength counts characters, not bytes.
        Dim number As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim str As String = "计划、基金名称和编号：（限输入" + number.ToString + "字）"
        Label22.Text = str
    End Sub

    ''' <summary>
    ''' Same update as on KeyUp, so pasted or program-set text also refreshes the count.
    ''' </summary>
    Private Sub txtPlanAndFundName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim number As Integer = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        Dim str As String = "计划、基金名称和编号：（限输入" + number.ToString + "字）"
        Label22.Text = str
    End Sub

    Private Sub txtInternationalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtNationalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtOccupationStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtLocalStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtEnterpriseStandard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtOtherPropertyRights_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtPropertyRight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call computeProjectRight()
    End Sub

    Private Sub txtOccupationStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call computeProjectRight()
    End Sub

    Private Sub txtNationalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call computeProjectRight()
    End Sub

    Private Sub txtInternationalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call computeProjectRight()
    End Sub

    Private Sub txtLocalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call computeProjectRight()
    End Sub

    Private Sub txtEnterpriseStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call computeProjectRight()
    End Sub

    Private Sub txtOtherPropertyRights_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call computeProjectRight()
    End Sub

    ''' <summary>
    ''' Recomputes the total only when none of the six breakdown boxes has focus, so moving between
    ''' them keeps the panel open. Once focus is elsewhere, the sum is written to txtPropertyRight
    ''' and the panel is hidden.
    ''' </summary>
    Private Sub computeProjectRight()
        If txtInternationalStandard.Focused = False And txtNationalStandard.Focused = False And txtOccupationStandard.Focused = False And _
        txtLocalStandard.Focused = False And txtEnterpriseStandard.Focused = False And txtOtherPropertyRights.Focused = False Then

            Dim number1, number2, number3, number4, number5, number6 As String
            number1 = txtInternationalStandard.Text
            number2 = txtNationalStandard.Text
            number3 = txtOccupationStandard.Text
            number4 = txtLocalStandard.Text
            number5 = txtEnterpriseStandard.Text
            number6 = txtOtherPropertyRights.Text
            Dim sum As Integer = 0
            ' A box for which IsEmpty holds adds nothing. For example, 2, 0, empty, 1, empty and 3
            ' give a total of 6.
            If Not IsEmpty(number1) Then
                ' CInt throws on text that is not a number, and an Integer sum past its range
                ' raises an overflow. The six boxes must therefore hold small whole numbers when
                ' focus leaves them.
                sum += CInt(number1)
            End If

            If Not IsEmpty(number2) Then
                sum += CInt(number2)
            End If

            If Not IsEmpty(number3) Then
                sum += CInt(number3)
            End If

            If Not IsEmpty(number4) Then
                sum += CInt(number4)
            End If

            If Not IsEmpty(number5) Then
                sum += CInt(number5)
            End If

            If Not IsEmpty(number6) Then
                sum += CInt(number6)
            End If

            ' The Integer sum becomes the box text by implicit conversion. This handler is the
            ' only place in this class that writes a non-empty total.
            txtPropertyRight.Text = sum
            pnlStandard.Hide()
        End If
    End Sub

    Private Sub txtChineseName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' These text fields are limited at typing time here and trimmed again in their TextChanged
        ' handlers.
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtEnglishName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtSubHeading_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtRecNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtSecReviewMechanism_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtTechnicalField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtRecTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Only Enter is blocked in the date boxes, and every other key reaches the box.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtSecretDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtStartTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtComplete_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub


    Private Sub txtChineseName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        ' Writing back to Text raises TextChanged again for this box. bSubstring must return its
        ' input unchanged once it is within MaxLength, or the handler keeps re-entering. Setting
        ' Text also moves the caret to the start.
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub

    Private Sub txtEnglishName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub

    Private Sub txtSubHeading_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub

    Private Sub txtRecNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub

    Private Sub txtSecReviewMechanism_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub

    Private Sub txtTechnicalField_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cltTextBox As TextBox = DirectCast(sender, TextBox)
        cltTextBox.Text = bSubstring(cltTextBox.Text, cltTextBox.MaxLength)
    End Sub


End Class

Option Strict Off
Option Explicit On
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class UcHighTechnologyProgressBaseInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    Private Sub txtSecrecyLevel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(txtSecrecyLevel, lblSecrecyLevelCode, False, PeltaFen.g_tvCode)

        Dim strValue As String
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        ' The field's Tag, not its Text, is what getNode receives.
        strValue = txtSecrecyLevel.Tag
        getNode(strValue, PeltaFen.g_tvCode, Nothing, False)
    End Sub

    Private Sub txtSecretDate_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, PeltaFen.g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtSecReviewMechanism_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, PeltaFen.g_tvCode)
        g_lblHint.Text = "指有权审定批准项目密级的上级主管部门。－般不超过20个字。"
    End Sub

    Private Sub txtReviewGroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(txtReviewGroup, lblReviewGroup, False, PeltaFen.g_tvCode)
        Dim strValue As String
        g_lblHint.Text = "参看推荐书填写说明。"
        strValue = txtReviewGroup.Tag
        getNode(strValue, PeltaFen.g_tvCode, Nothing, False)
    End Sub

    Private Sub txtIndustry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(txtIndustry, lblIndustryCode, False, PeltaFen.g_tvCode)
        Dim strValue As String
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边字母为代码，对应汉字为填写内容），鼠标单击输入，系统将自动在栏目中填入相应内容。"
        strValue = txtIndustry.Tag
        getNode(strValue, PeltaFen.g_tvCode, Nothing, False)
    End Sub

    Private Sub txtTechnicalField_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(txtTechnicalField, Nothing, False, PeltaFen.g_tvCode)
        g_lblHint.Text = "不超过50个字。"
    End Sub

    Private Sub txtSource_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strArray() As String
        Dim enumer1 As IEnumerator
        Dim enumer2 As IEnumerator
        Dim parentNode, treeNodeChild As TreeNode
        Dim chooseCount As Integer '记录选中的子节点个数
        Dim str As String
        txtSource.SelectionStart = 0
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。A1、国家科技攻关计划，A2、863计划，A3、973计划，A4、其他计划；B.部委计划；C.省、市、自治区计划；D1、国家自然科学基金，D2、其他基金；E.企业；F.国际合作；G.非职务； H.自选；I.其他； -般不超过200个字符。"
        SetSelectedCtrl(txtSource, lblSourceCode, True, PeltaFen.g_tvCode)
        ' Passes True here, unlike the single-choice code fields, which pass False.
        getNode(txtSource.Tag, PeltaFen.g_tvCode, Nothing, True)
        ' An empty selection string leaves every tree node as it is.
        If g_multipleChooseStr <> "" Then
            ' Each part must equal a node's Text exactly to match.
            strArray = g_multipleChooseStr.Split(";"c) '现根据";"拆分成单个的值
            '获取所有父节点
            enumer1 = PeltaFen.g_tvCode.Nodes.GetEnumerator
            While enumer1.MoveNext
                parentNode = enumer1.Current
                ' Reset once per parent, not per value, so it totals the matching children over
                ' all chosen values.
                chooseCount = 0
                '进行第二次循环
                For Each str In strArray
                    If parentNode.Nodes.Count > 0 Then
                        enumer2 = parentNode.Nodes.GetEnumerator
                        While enumer2.MoveNext
                            '获取子节点
                            treeNodeChild = enumer2.Current
                            '如果相对应的节点，将此节点选中
                            If str.Equals(treeNodeChild.Text) Then
                                treeNodeChild.Checked = True
                                chooseCount = chooseCount + 1
                            End If
                        End While
                        ' Example: a parent with three children of which one matched is only
                        ' expanded. With all three matched it is checked as well.
                        If chooseCount > 0 Then
                            parentNode.Expand() '展开此节点
                        End If
                        If chooseCount = parentNode.Nodes.Count Then
                            parentNode.Checked = True
                        End If
                    Else
                        ' A top-level node without children is matched directly against the value.
                        If str.Equals(parentNode.Text) Then
                            parentNode.Checked = True
                        End If
                    End If

                Next

            End While
        End If
    End Sub

    Private Sub txtPlanAndFundName_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, PeltaFen.g_tvCode)
        g_lblHint.Text = "指任务来源中的各类研究开发项目列入计划、基金的名称和编号。要求不超过300 个汉字。"
    End Sub

    Private Sub txtWarrant_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, PeltaFen.g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的已授权发明专利数。列入计数的专利应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
    End Sub

    Private Sub txtApply_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, PeltaFen.g_tvCode)
        g_lblHint.Text = "申请"
    End Sub

    Private Sub txtStartTime_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, PeltaFen.g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtPropertyRight_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, PeltaFen.g_tvCode)
        g_lblHint.Text = "指直接支持该项目发明成立的除发明专利外其他授权的知识产权数，如授权的软件著作权、集成电路布图设计权、植物新品种权等等。列入计数的知识产权应为本项目独有，且未在其他获奖项目或本年度其他推荐项目中使用过的。"
        ' Opens the breakdown panel so the total can be built from its parts.
        pnlStandard.Show()
    End Sub

    Private Sub txtComplete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, PeltaFen.g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    ''' <summary>
    ''' This section has no rows: Add always reports success, GetRowsCount is always 0, and Del,
    ''' MoveDown and MoveUp do nothing.
    ''' </summary>
    Public Function Add() As Boolean Implements IUserControl.Add
        Add = True
    End Function

    Public Sub Del() Implements IUserControl.Del

    End Sub

    Public Sub MoveDown() Implements IUserControl.MoveDown

    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp

    End Sub

    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        GetRowsCount = 0
    End Function


    Private Sub nudSecrecyTerm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(Nothing, Nothing, False, PeltaFen.g_tvCode)
        g_lblHint.Text = "指定密审查机构批准的保密年限（填写整数年限），最高保密年限100年"
    End Sub

    Private Sub txtAwardCls_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        SetSelectedCtrl(txtAwardCls, lblAwardClsCode, False, PeltaFen.g_tvCode)
        Dim strValue As String
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。查看填写说明。"
        strValue = txtAwardCls.Tag
        getNode(strValue, PeltaFen.g_tvCode, Nothing, False)
    End Sub


    ''' <summary>
    ''' Counting fields accept only whole numbers, which computeProjectRight depends on.
    ''' </summary>
    Private Sub txtWarrant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub


    Private Sub txtPropertyRight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' The total can't be typed into and only changes through computeProjectRight. Backspace
        ' clears it together with all six parts so the total and its breakdown never disagree.
        If e.KeyChar = ChrW(Keys.Back) Then
            txtPropertyRight.Text = ""
            txtInternationalStandard.Text = ""
            txtNationalStandard.Text = ""
            txtOccupationStandard.Text = ""
            txtOtherPropertyRights.Text = ""
            txtLocalStandard.Text = ""
            txtEnterpriseStandard.Text = ""
        Else
            ' Every other key is discarded.
            e.Handled = True
        End If
    End Sub

    Private Sub txtApply_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputIsInteger(sender, e, 10)
    End Sub

    Private Sub txtSubject2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Subject and code are cleared as a pair. Other typing is blocked, so the value can only
        ' come from the code list.
        If e.KeyChar = ChrW(Keys.Back) Then
            txtSubject2.Text = ""
            txtCode2.Text = ""
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

#Region "输入个数控制"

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

    Private Sub txtResultsNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtSecReviewMechanism_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputMaxBytes(sender, e)
    End Sub


    Private Sub txtTechnicalField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        CheckInputMaxBytes(sender, e)
    End Sub

#End Region

#Region "产生项次：项目分类,知识产权类,项目分类,科技标准类"

    ''' <summary>
    ''' The six breakdown counts use the same integer filter as the other counting fields, so their
    ''' sum can be parsed.
    ''' </summary>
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


    ''' <summary>
    ''' Each of the seven fields recomputes on leaving. The focus test inside decides whether the
    ''' total is written.
    ''' </summary>
    Private Sub txtPropertyRight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub

    Private Sub txtOccupationStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub

    Private Sub txtNationalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub

    Private Sub txtInternationalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub

    Private Sub txtLocalStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub

    Private Sub txtEnterpriseStandard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub

    Private Sub txtOtherPropertyRights_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        computeProjectRight()
    End Sub

    '计算充足度
    Private Sub computeProjectRight()
        ' Runs only when none of the six breakdown fields has focus, so tabbing from one to
        ' another does not close the panel early. The total field itself is not in this test, so
        ' leaving it also recomputes.
        If txtInternationalStandard.Focused = False And txtNationalStandard.Focused = False And txtOccupationStandard.Focused = False And txtLocalStandard.Focused = False And txtEnterpriseStandard.Focused = False And txtOtherPropertyRights.Focused = False Then
            ' CInt raises on non-numeric text, so this relies on the KeyPress filters having kept
            ' each field to whole numbers. Empty fields count as zero.
            Dim strCountry, strProvin, strIndustry, strCity, strFirm, strOtherPropertyRights As String
            Dim sum As Integer
            strCountry = txtInternationalStandard.Text
            strProvin = txtNationalStandard.Text
            strIndustry = txtOccupationStandard.Text
            strCity = txtLocalStandard.Text
            strFirm = txtEnterpriseStandard.Text
            strOtherPropertyRights = txtOtherPropertyRights.Text
            sum = 0
            If Not IsEmpty(strCountry) Then
                sum = sum + CInt(strCountry)
            End If
            If Not IsEmpty(strProvin) Then
                sum = sum + CInt(strProvin)
            End If
            If Not IsEmpty(strIndustry) Then
                sum = sum + CInt(strIndustry)
            End If
            If Not IsEmpty(strCity) Then
                sum = sum + CInt(strCity)
            End If
            If Not IsEmpty(strFirm) Then
                sum = sum + CInt(strFirm)
            End If
            If Not IsEmpty(strOtherPropertyRights) Then
                sum = sum + CInt(strOtherPropertyRights)
            End If
            ' Example: international 2, national 3, enterprise 1, the rest empty gives "6".
            txtPropertyRight.Text = CStr(sum)
            ' The panel opened by clicking the total is hidden only here, after a recomputation
            ' with focus outside the breakdown.
            pnlStandard.Hide()
        End If
    End Sub

#End Region

    Private Sub txtRecTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Enter is discarded in the date fields so it is never taken as input.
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

#Region " 字符类型编辑 ，限定文本字符个数 "

    Private Sub txtChineseName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtBox As TextBox
        txtBox = CType(sender, TextBox)
        ' Each length-limited field is cut back through bSubstring against its MaxLength on every
        ' change, including pasted text.
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
    End Sub


    Private Sub txtEnglishName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtBox As TextBox
        txtBox = CType(sender, TextBox)
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
    End Sub

    Private Sub txtSubHeading_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtBox As TextBox
        txtBox = CType(sender, TextBox)
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
    End Sub

    Private Sub txtRecNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtBox As TextBox
        txtBox = CType(sender, TextBox)
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
    End Sub

    Private Sub txtResultsNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtBox As TextBox
        txtBox = CType(sender, TextBox)
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
    End Sub


    Private Sub txtTechnicalField_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtBox As TextBox
        txtBox = CType(sender, TextBox)
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
    End Sub


    Private Sub txtSecReviewMechanism_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtBox As TextBox
        txtBox = CType(sender, TextBox)
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
    End Sub

    Private Sub txtPlanAndFundName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim iLength As Integer
        Dim strLabel2 As String
        ' Remaining count is characters, not bytes. Example: MaxLength 300 with 12 characters
        ' typed shows "限输入288字".
        iLength = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        strLabel2 = "计划、基金名称和编号：（限输入" + iLength.ToString + "字）"
        Label22.Text = strLabel2
    End Sub

    Private Sub txtPlanAndFundName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim iLength As Integer
        Dim strLabel2 As String
        ' Repeats the KeyUp update so the label also follows changes made without a key, such as
        ' pasting or setting Text from code.
        iLength = txtPlanAndFundName.MaxLength - txtPlanAndFundName.Text.Length
        strLabel2 = "计划、基金名称和编号：（限输入" + iLength.ToString + "字）"
        Label22.Text = strLabel2
    End Sub


#End Region

End Class

' Keeps the row of DataGridView1 at selectedIndex in step with the contact, education, career and
' code fields of the control, each TextChanged handler copying one control's text into a fixed
' cell index and returning early when the grid has no rows. Click or GotFocus handlers call
' SetSelectedCtrl with g_tvCode and put a field-specific hint into the shared g_lblHint. Free-text
' fields pass Nothing for both controls, while the three code-list fields pass their textbox with
' its paired code label and call getNode with the textbox Tag. The code labels then mirror their
' own text into cells 31 to 39, so a coded field fills two cells: the display text and the code.
Partial Public Class UcCommonCompleteHuman
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl '自己的接口

    ''' <summary>
    ''' Copies the company phone into cell 16 of the selected row; the zero-row guard is needed
    ''' because Rows(selectedIndex) on an empty grid throws, so edits made before any row exists
    ''' stay only in the textbox.
    ''' </summary>
    Private Sub txtCompanyPhone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCompanyPhone.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(16).Value = Me.txtCompanyPhone.Text
    End Sub

    ''' <summary>
    ''' Free-text fields pass Nothing for both controls to SetSelectedCtrl, unlike the code-list
    ''' fields further down, and then post this field's length hint.
    ''' </summary>
    Private Sub txtPostalAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPostalAddress.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过50个字。"
    End Sub

    ''' <summary>
    ''' CheckInputMaxBytes receives the raw sender and key event, so the same call serves every
    ''' field that uses it and acts on whichever textbox raised the keystroke.
    ''' </summary>
    Private Sub txtPostalAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPostalAddress.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub
    ''' <summary>
    ''' Passes the text and the box's MaxLength to bSubstring and assigns the result back before
    ''' copying to cell 17, so the grid gets the post-bSubstring text rather than what was typed or
    ''' pasted. If that assignment changes Text, TextChanged fires again and this handler re-enters
    ''' with the new value.
    ''' </summary>
    Private Sub txtPostalAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPostalAddress.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)

        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(17).Value = Me.txtPostalAddress.Text
    End Sub
    ''' <summary>
    ''' The hint asks for six digits, matching the 6 passed to CheckInputIsInteger on keypress.
    ''' </summary>
    Private Sub txtPostalCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPostalCode.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "6位数字"
    End Sub

    ''' <summary>
    ''' The 6 given here is the digit count from the hint shown on click.
    ''' </summary>
    Private Sub txtPostalCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPostalCode.KeyPress
        CheckInputIsInteger(sender, e, 6)
    End Sub
    ''' <summary>
    ''' Cell 18 gets the postal code exactly as entered, with no trimming.
    ''' </summary>
    Private Sub txtPostalCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPostalCode.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(18).Value = Me.txtPostalCode.Text
    End Sub
    ''' <summary>
    ''' Same hint and checks as the postal address, but the value lands in its own cell.
    ''' </summary>
    Private Sub txtHomeAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHomeAddress.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过50个字。"
    End Sub

    Private Sub txtHomeAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHomeAddress.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    ''' <summary>
    ''' Same bSubstring pass as the postal address, then copies into cell 19.
    ''' </summary>
    Private Sub txtHomeAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHomeAddress.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)

        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(19).Value = Me.txtHomeAddress.Text
    End Sub
    ''' <summary>
    ''' The hint asks for an area-code prefix, as in the example it shows.
    ''' </summary>
    Private Sub txtHomePhohe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHomePhohe.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过20个字符，应在电话号码前写明区号，如010-12345678。"
    End Sub

    ''' <summary>
    ''' Goes through the same CheckInputMaxBytes call as the address fields, not the
    ''' CheckInputIsPhone call that txtPhone uses.
    ''' </summary>
    Private Sub txtHomePhohe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHomePhohe.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    ''' <summary>
    ''' Cell 20 receives the text as it stands; this field gets no bSubstring pass in TextChanged.
    ''' </summary>
    Private Sub txtHomePhohe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHomePhohe.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(20).Value = Me.txtHomePhohe.Text
    End Sub
    Private Sub txtEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过100个字符。"
    End Sub

    Private Sub txtEmail_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEmail.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    ''' <summary>
    ''' After the bSubstring pass the email goes to cell 7, outside the 16-and-up run, so the grid's
    ''' column order does not follow the order of the fields here.
    ''' </summary>
    Private Sub txtEmail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)

        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(7).Value = Me.txtEmail.Text
    End Sub
    Private Sub txtPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhone.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过20个字符。"
    End Sub

    ''' <summary>
    ''' This phone field uses CheckInputIsPhone, not the byte check used by the other contact
    ''' fields.
    ''' </summary>
    Private Sub txtPhone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhone.KeyPress
        CheckInputIsPhone(sender, e)
    End Sub

    ''' <summary>
    ''' Cell 8 sits next to the email's cell 7.
    ''' </summary>
    Private Sub txtPhone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhone.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(8).Value = Me.txtPhone.Text
    End Sub

    Private Sub txtGraduateSchool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGraduateSchool.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过15个字。"
    End Sub

    Private Sub txtGraduateSchool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGraduateSchool.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    ''' <summary>
    ''' Same bSubstring pass as the other free-text fields, then copies into cell 21.
    ''' </summary>
    Private Sub txtGraduateSchool_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGraduateSchool.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)

        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(21).Value = Me.txtGraduateSchool.Text
    End Sub
    Private Sub txtGraduationTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGraduationTime.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    ''' <summary>
    ''' Marking a carriage return as handled stops the textbox from acting on Enter; every other
    ''' key, letters included, passes through unfiltered.
    ''' </summary>
    Private Sub txtGraduationTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGraduationTime.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Trims before storing, so " 2001-07-01 " lands in cell 22 as "2001-07-01" while the textbox
    ''' keeps its spaces; apart from trimming the text is stored as typed.
    ''' </summary>
    Private Sub txtGraduationTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGraduationTime.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim str As String = Me.txtGraduationTime.Text.Trim

        Me.DataGridView1.Rows(selectedIndex).Cells(22).Value = str
    End Sub
    ''' <summary>
    ''' Code-list fields hook GotFocus rather than Click, so tabbing into the box also runs this.
    ''' The textbox and its code label go to SetSelectedCtrl, and getNode is called with the Tag
    ''' read as a String.
    ''' </summary>
    Private Sub txtDegreeOfEducation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDegreeOfEducation.GotFocus
        SetSelectedCtrl(Me.txtDegreeOfEducation, Me.lblDegreeOfEducationCode, False, g_tvCode)
        getNode(CType(Me.txtDegreeOfEducation.Tag, String), g_tvCode, Nothing, False)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
    End Sub

    ''' <summary>
    ''' Cell 23 holds the display text; the matching code reaches cell 37 through
    ''' lblDegreeOfEducationCode.
    ''' </summary>
    Private Sub txtDegreeOfEducation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDegreeOfEducation.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(23).Value = Me.txtDegreeOfEducation.Text
    End Sub

    ''' <summary>
    ''' Same code-list pattern as the degree of education, paired with lblTechnicalTitleCode.
    ''' </summary>
    Private Sub txtTechnicalTitle_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTechnicalTitle.GotFocus
        SetSelectedCtrl(Me.txtTechnicalTitle, Me.lblTechnicalTitleCode, False, g_tvCode)
        getNode(CType(Me.txtTechnicalTitle.Tag, String), g_tvCode, Nothing, False)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
    End Sub

    ''' <summary>
    ''' Display text goes to cell 24; its code goes to cell 38 through the label handler below.
    ''' </summary>
    Private Sub txtTechnicalTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTechnicalTitle.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(24).Value = Me.txtTechnicalTitle.Text
    End Sub

    ''' <summary>
    ''' Same 15-character hint as the graduate school field.
    ''' </summary>
    Private Sub txtProfessionalExpertise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProfessionalExpertise.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "不超过15个字。"
    End Sub

    Private Sub txtProfessionalExpertise_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProfessionalExpertise.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    ''' <summary>
    ''' Same bSubstring pass, then copies into cell 25.
    ''' </summary>
    Private Sub txtProfessionalExpertise_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProfessionalExpertise.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = bSubstring(txt.Text, txt.MaxLength)

        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(25).Value = Me.txtProfessionalExpertise.Text
    End Sub

    ''' <summary>
    ''' Third code-list field, paired with lblDegreeCode.
    ''' </summary>
    Private Sub txtDegree_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDegree.GotFocus
        SetSelectedCtrl(Me.txtDegree, Me.lblDegreeCode, False, g_tvCode)
        getNode(CType(Me.txtDegree.Tag, String), g_tvCode, Nothing, False)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
    End Sub

    ''' <summary>
    ''' Display text goes to cell 26; its code goes to cell 39.
    ''' </summary>
    Private Sub txtDegree_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDegree.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(26).Value = Me.txtDegree.Text
    End Sub
    ''' <summary>
    ''' The hint points to the filling instructions and suggests about 200 characters.
    ''' </summary>
    Private Sub txtReward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReward.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "参看填写说明。一般不超过200个字。"
    End Sub

    ''' <summary>
    ''' This field has no KeyPress handler and no bSubstring pass, so cell 27 receives the text
    ''' unchanged.
    ''' </summary>
    Private Sub txtReward_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReward.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(27).Value = Me.txtReward.Text
    End Sub

    Private Sub txtJoinFrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJoinFrom.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    ''' <summary>
    ''' Same Enter suppression as the graduation date box.
    ''' </summary>
    Private Sub txtJoinFrom_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJoinFrom.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Trimmed like the graduation date, then stored in cell 28.
    ''' </summary>
    Private Sub txtJoinFrom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJoinFrom.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim str As String = Me.txtJoinFrom.Text.Trim
        Me.DataGridView1.Rows(selectedIndex).Cells(28).Value = str
    End Sub

    Private Sub txtJoinTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJoinTo.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    ''' <summary>
    ''' Same Enter suppression as the other date boxes.
    ''' </summary>
    Private Sub txtJoinTo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJoinTo.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Trimmed end date goes to cell 29, next to the start date in cell 28.
    ''' </summary>
    Private Sub txtJoinTo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJoinTo.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim str As String = Me.txtJoinTo.Text.Trim
        Me.DataGridView1.Rows(selectedIndex).Cells(29).Value = str
    End Sub


    Private Sub txtContribute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtContribute.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "参看推荐书填写说明。"
    End Sub

    ''' <summary>
    ''' Recomputes the remaining count on key release as MaxLength minus Text.Length. For example,
    ''' MaxLength 500 with 120 characters typed gives labelStr followed by "：（限输入380字）". Length
    ''' counts characters, not bytes.
    ''' </summary>
    Private Sub txtContribute_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContribute.KeyUp
        Dim iRemain As Integer = Me.txtContribute.MaxLength - Me.txtContribute.Text.Length
        Dim str As String = labelStr + "：（限输入" + iRemain.ToString + "字）"
        Me.Label31.Text = str
    End Sub

    ''' <summary>
    ''' Repeats the counter update so it also follows changes that raise no key event, such as a
    ''' mouse paste or text set from code. The counter runs before the empty-grid guard, so it
    ''' updates even with no rows; the text then goes to cell 30.
    ''' </summary>
    Private Sub txtContribute_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtContribute.TextChanged
        Dim iRemain As Integer = Me.txtContribute.MaxLength - Me.txtContribute.Text.Length
        Dim str As String = labelStr + "：（限输入" + iRemain.ToString + "字）"
        Me.Label31.Text = str

        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(30).Value = Me.txtContribute.Text
    End Sub
    ''' <summary>
    ''' Only selection and hint are set here; no handler in this class part copies this box into the
    ''' grid.
    ''' </summary>
    Private Sub txtRanking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRanking.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按贡献大小排名。"
    End Sub

    ''' <summary>
    ''' Code labels feed cells 31 to 39 in this order: sex, nation, parties, country, Turtle,
    ''' company address, degree of education, technical title, degree. Sex goes to cell 31.
    ''' </summary>
    Private Sub lblSexCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSexCode.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(31).Value = Me.lblSexCode.Text
    End Sub
    ''' <summary>
    ''' Nation code goes to cell 32.
    ''' </summary>
    Private Sub lblNationCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNationCode.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(32).Value = Me.lblNationCode.Text
    End Sub

    ''' <summary>
    ''' Parties code goes to cell 33.
    ''' </summary>
    Private Sub lblPartiesCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPartiesCode.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(33).Value = Me.lblPartiesCode.Text
    End Sub
    ''' <summary>
    ''' Country code goes to cell 34.
    ''' </summary>
    Private Sub lblCountryCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCountryCode.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(34).Value = Me.lblCountryCode.Text
    End Sub

    ''' <summary>
    ''' Turtle code goes to cell 35.
    ''' </summary>
    Private Sub lblTurtleCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTurtleCode.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(35).Value = Me.lblTurtleCode.Text
    End Sub

    ''' <summary>
    ''' Company address code goes to cell 36.
    ''' </summary>
    Private Sub lblCompanyAddressCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCompanyAddressCode.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(36).Value = Me.lblCompanyAddressCode.Text
    End Sub

    ''' <summary>
    ''' Code paired with the degree of education text in cell 23 goes to cell 37.
    ''' </summary>
    Private Sub lblDegreeOfEducationCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDegreeOfEducationCode.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(37).Value = Me.lblDegreeOfEducationCode.Text
    End Sub

    ''' <summary>
    ''' Code paired with the technical title text in cell 24 goes to cell 38.
    ''' </summary>
    Private Sub lblTechnicalTitleCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTechnicalTitleCode.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(38).Value = Me.lblTechnicalTitleCode.Text
    End Sub

    ''' <summary>
    ''' Code paired with the degree text in cell 26 goes to cell 39, the last mapped cell.
    ''' </summary>
    Private Sub lblDegreeCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDegreeCode.TextChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Me.DataGridView1.Rows(selectedIndex).Cells(39).Value = Me.lblDegreeCode.Text
    End Sub

End Class

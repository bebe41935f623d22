' Drives the field-level behaviour of the nominee information form. Each input box, when it gains
' focus, writes its own guidance text into the shared g_lblHint and calls SetSelectedCtrl with
' g_tvCode. It passes the box and its paired label only for fields filled from a code list. For
' those fields the box's Tag goes as the key to getNode (getUnitNode for the school), which
' positions g_tvCode for that field. The work-history block repeats the same handlers for five
' numbered rows, and six index-based getters read any row's controls by number. Label26 keeps a
' running count of characters left in the part-time job box, and backspace in a work-title box
' empties both that box and its label.
Partial Public Class UcNomineeInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    ''' <summary>
    ''' Caption above the academic part-time job box. Its Text is replaced by the txtParttimeJob
    ''' KeyUp and TextChanged handlers whenever that box's text changes or a key is released in it.
    ''' </summary>
    Friend WithEvents Label26 As System.Windows.Forms.Label

    ' 获取相应的开始时间
    Private Function getTxtWorkStarted(ByVal index As Integer) As String
        ' Maps a 1-based row number to the start-date box of that work-history row. The getters
        ' below share this shape, so one index reads the same row across all of them.
        Select Case index
            Case 1
                Return Me.txtWorkStarted1.Text
            Case 2
                Return Me.txtWorkStarted2.Text
            Case 3
                Return Me.txtWorkStarted3.Text
            Case 4
                Return Me.txtWorkStarted4.Text
            Case 5
                Return Me.txtWorkStarted5.Text
        End Select
        ' Any index other than 1 to 5, including 0 and negatives, falls through the Select and
        ' yields Nothing rather than an empty string. Callers must therefore tell Nothing apart
        ' from a blank box.
        Return Nothing
    End Function

    ' 获取相应的结束时间
    Private Function getTxtWorkEnding(ByVal index As Integer) As String
        ' Same 1-to-5 row lookup for the end-date box. Nothing here checks the format, so the
        ' value may be a date or the ongoing-job wording the end-date hint asks for.
        Select Case index
            Case 1
                Return Me.txtWorkEnding1.Text
            Case 2
                Return Me.txtWorkEnding2.Text
            Case 3
                Return Me.txtWorkEnding3.Text
            Case 4
                Return Me.txtWorkEnding4.Text
            Case 5
                Return Me.txtWorkEnding5.Text
        End Select
        Return Nothing
    End Function

    ' 获取相应的工作地点
    Private Function getTxtWorkPlace(ByVal index As Integer) As String
        Select Case index
            Case 1
                Return Me.txtWorkPlace1.Text
            Case 2
                Return Me.txtWorkPlace2.Text
            Case 3
                Return Me.txtWorkPlace3.Text
            Case 4
                Return Me.txtWorkPlace4.Text
            Case 5
                Return Me.txtWorkPlace5.Text
        End Select
        Return Nothing
    End Function

    ' 获取相应的工作单位
    Private Function getTxtWorkUnit(ByVal index As Integer) As String
        ' Same row lookup for the work-unit box; out-of-range indexes again give Nothing.
        Select Case index
            Case 1
                Return Me.txtWorkUnit1.Text
            Case 2
                Return Me.txtWorkUnit2.Text
            Case 3
                Return Me.txtWorkUnit3.Text
            Case 4
                Return Me.txtWorkUnit4.Text
            Case 5
                Return Me.txtWorkUnit5.Text
        End Select
        Return Nothing
    End Function

    ' 获取相应的工作职务
    Private Function getLblWorkTitle(ByVal index As Integer) As String
        ' Reads the label paired with a row's title box, not the box itself. This label is what
        ' SetSelectedCtrl receives alongside the box on focus, and backspace in the box clears
        ' both together.
        Select Case index
            Case 1
                Return Me.lblWorkTitle1.Text
            Case 2
                Return Me.lblWorkTitle2.Text
            Case 3
                Return Me.lblWorkTitle3.Text
            Case 4
                Return Me.lblWorkTitle4.Text
            Case 5
                Return Me.lblWorkTitle5.Text
        End Select
        Return Nothing
    End Function

    ' 获取相应的职务文本框的内容
    Private Function getTxtWorkTitleName(ByVal index As Integer) As String
        ' Returns the typed or filled text of a row's title box. Pair it with getLblWorkTitle for
        ' the same index to read both halves of one title entry.
        Select Case index
            Case 1
                Return Me.txtWorkTitle1.Text
            Case 2
                Return Me.txtWorkTitle2.Text
            Case 3
                Return Me.txtWorkTitle3.Text
            Case 4
                Return Me.txtWorkTitle4.Text
            Case 5
                Return Me.txtWorkTitle5.Text
        End Select
        Return Nothing
    End Function

#Region "Event procedures - 事件"

    ' 文本框获取焦点
    Private Sub txtName_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.GotFocus
        ' Free-text fields pass Nothing for both control and label, while code-list fields pass
        ' sender and their paired label. Every call in this file uses False as the third argument
        ' and the shared g_tvCode tree.
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' g_lblHint is shared across the form, so each focus handler overwrites whatever hint the
        ' previously focused field left.
        g_lblHint.Text = "人员姓名，必填。"
    End Sub

    Private Sub txtSex_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSex.GotFocus
        ' Code-list handlers follow a fixed order: register the box and its label, show the hint,
        ' then position the code tree using the box's Tag.
        SetSelectedCtrl(sender, lblSex, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        ' Assigning sender narrows it to TextBoxEx at run time. Wiring this handler to a control
        ' of another type would throw InvalidCastException here.
        Dim txt As TextBoxEx = sender
        ' The box's Tag is the lookup key for the code tree. An unset Tag gives Nothing, and that
        ' is what getNode then receives.
        Dim nodeKey As String = txt.Tag
        ' The fourth argument is False for ordinary code lists; only the two subject boxes pass
        ' True.
        getNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtBirthDay_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBirthDay.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtAwardSchool_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAwardSchool.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "毕业学院，必填。"
    End Sub

    Private Sub txtProfession_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProfession.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "专业，必填。"
    End Sub

    Private Sub txtFinalEducation_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFinalEducation.GotFocus
        SetSelectedCtrl(sender, lblFinalEducation, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        getNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtDegree_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDegree.GotFocus
        SetSelectedCtrl(sender, lblDegree, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        getNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtSchool_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSchool.GotFocus
        SetSelectedCtrl(sender, lblSchool, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        ' The school box is the one code-list field that looks up its node with getUnitNode
        ' instead of getNode, using the same argument order.
        getUnitNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtTitle_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTitle.GotFocus
        SetSelectedCtrl(sender, lblTitle, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        getNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtSubject1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubject1.GotFocus
        SetSelectedCtrl(sender, lblSubject1, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        ' True is passed only here and for txtSubject2, setting the subject lookups apart from
        ' every other code-list field.
        getNode(nodeKey, g_tvCode, Nothing, True)
    End Sub

    ''' <summary>
    ''' The subject code field can take focus but is not registered for selection. It passes Nothing
    ''' like a free-text box because, per its hint, it is filled when a subject name is chosen.
    ''' </summary>
    Private Sub lblSubject1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSubject1.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "选择学科名称时，自动填入。"
    End Sub

    Private Sub txtSubject2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubject2.GotFocus
        SetSelectedCtrl(sender, lblSubject2, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        getNode(nodeKey, g_tvCode, Nothing, True)
    End Sub

    ''' <summary>
    ''' Same treatment for the second subject's code field.
    ''' </summary>
    Private Sub lblSubject2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSubject2.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "选择学科名称时，自动填入。"
    End Sub

    Private Sub txtRecNo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRecNo.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The hint describes the recommendation number format, e.g. a001-701: four letters or
        ' digits, then "-7", then two digits. This handler does not enforce it.
        g_lblHint.Text = "请填写教育部下发的推荐号（如：a001-701），其中前四位为字母和数字的组合，五六位固定为'-7',七八位为数字"
    End Sub

    Private Sub txtReviewGroup_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReviewGroup.GotFocus
        SetSelectedCtrl(sender, lblReviewGroup, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），可用鼠标单击输入，系统将自动在栏目中填入相应内容。要求尽可能填写到三级学科，在没有三级学科情况下填写二级学科。学科代码栏系统将自动填写。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        ' The review-group box shows the subject hint text but, unlike the subject boxes, passes
        ' False to getNode.
        getNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtSubHeading_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubHeading.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "主题词，必填。"
    End Sub

    Private Sub txtSubheading_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSubHeading.KeyPress
        ' Key filtering for the subject-heading box is handed to SignLimit, which gets the same
        ' sender and KeyPressEventArgs.
        SignLimit(sender, e)
    End Sub

    Private Sub txtAddress_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "通讯地址，必填。"
    End Sub

    Private Sub txtPostalCode_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPostalCode.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "邮编。"
    End Sub

    Private Sub txtEmail_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "电子信箱，必填。"
    End Sub

    Private Sub txtMobilePhone_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMobilePhone.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "手机号码，必填。"
    End Sub

    Private Sub txtIdCard_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIdCard.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "身份证号，必填。"
    End Sub

    Private Sub txtParttimeJob_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtParttimeJob.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "学术兼职。"
    End Sub

    ''' <summary>
    ''' KeyUp and TextChanged run the same calculation. This keeps the caption current both while
    ''' typing and when the text is set any other way, such as pasting or assignment from code.
    ''' </summary>
    Private Sub txtParttimeJob_KeyUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtParttimeJob.KeyUp

        Dim charLeft As Integer
        Dim label As String

        ' The remaining count is half the unused byte budget, rounded down. With MaxByteLength 200
        ' and 13 bytes used, (200-13)/2 = 93.5 and Floor gives 93. If GetByteLength ever exceeded
        ' MaxByteLength, say 203, the result would be -1.5, giving -2 on the caption.
        charLeft = CInt(Math.Floor((txtParttimeJob.MaxByteLength - GetByteLength(txtParttimeJob.Text)) / 2))
        ' The caption is the field name followed by a bracketed "limit N characters" note.
        label = "主要学术兼职：" & "（限输入" & charLeft.ToString & "字）"
        Label26.Text = label
    End Sub

    Private Sub txtParttimeJob_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtParttimeJob.TextChanged
        Dim charLeft As Integer
        Dim label As String
        ' Same formula and caption as the KeyUp handler; a change to one must be made in both or
        ' the counter will differ depending on which event fired last.
        charLeft = CInt(Math.Floor((txtParttimeJob.MaxByteLength - GetByteLength(txtParttimeJob.Text)) / 2))
        label = "主要学术兼职：" & "（限输入" & charLeft.ToString & "字）"
        Label26.Text = label
    End Sub

    ''' <summary>
    ''' Each of the five work-history rows has the same set of handlers. Row N's handlers touch only
    ''' row N's controls, and only the title box of each row uses the code tree.
    ''' </summary>
    Private Sub txtWorkStarted1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkStarted1.GotFocus
        ' Date boxes are free text with no code list, so they pass Nothing to SetSelectedCtrl.
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtWorkEnding1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkEnding1.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' End-date hints add that an ongoing job should be entered as "until now" (至今), so an end
        ' value is not always a date.
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。""还在继续的工作结束日期请填【至今】"
    End Sub

    Private Sub txtWorkPlace1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkPlace1.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "工作地点"
    End Sub

    Private Sub txtWorkUnit1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkUnit1.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "工作单位"
    End Sub

    Private Sub txtWorkTitle1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkTitle1.GotFocus
        ' The title box is the only code-list field in a row; lblWorkTitle1 is registered with it,
        ' and the getters and backspace handler treat the two as one entry.
        SetSelectedCtrl(sender, lblWorkTitle1, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        getNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    ''' <summary>
    ''' KeyPress fires before the box applies the key. Since e.Handled is left False, the backspace
    ''' is still processed afterwards, acting on an already empty box.
    ''' </summary>
    Private Sub txtWorkTitle1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWorkTitle1.KeyPress
        ' Convert.ToChar(8) is the backspace character. Any backspace, wherever the caret is,
        ' empties the whole title and its label instead of deleting one character.
        If e.KeyChar = Convert.ToChar(8) Then
            Me.txtWorkTitle1.Text = ""
            Me.lblWorkTitle1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Row 2 repeats row 1's handlers, differing only in the controls named.
    ''' </summary>
    Private Sub txtWorkStarted2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkStarted2.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtWorkEnding2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkEnding2.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。""还在继续的工作结束日期请填【至今】"
    End Sub

    Private Sub txtWorkPlace2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkPlace2.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "工作地点"
    End Sub

    Private Sub txtWorkUnit2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkUnit2.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "工作单位"
    End Sub

    Private Sub txtWorkTitle2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkTitle2.GotFocus
        SetSelectedCtrl(sender, lblWorkTitle2, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        getNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    ''' <summary>
    ''' Backspace clear for row 2: box and lblWorkTitle2 are emptied together.
    ''' </summary>
    Private Sub txtWorkTitle2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWorkTitle2.KeyPress
        If e.KeyChar = Convert.ToChar(8) Then
            Me.txtWorkTitle2.Text = ""
            Me.lblWorkTitle2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Row 3 handlers, same pattern as row 1.
    ''' </summary>
    Private Sub txtWorkStarted3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkStarted3.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtWorkEnding3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkEnding3.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。""还在继续的工作结束日期请填【至今】"
    End Sub

    Private Sub txtWorkPlace3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkPlace3.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "工作地点"
    End Sub

    Private Sub txtWorkUnit3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkUnit3.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "工作单位"
    End Sub

    Private Sub txtWorkTitle3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkTitle3.GotFocus
        SetSelectedCtrl(sender, lblWorkTitle3, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        getNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    ''' <summary>
    ''' Backspace clear for row 3 title box and lblWorkTitle3.
    ''' </summary>
    Private Sub txtWorkTitle3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWorkTitle3.KeyPress
        If e.KeyChar = Convert.ToChar(8) Then
            Me.txtWorkTitle3.Text = ""
            Me.lblWorkTitle3.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Row 4 handlers, same pattern as row 1.
    ''' </summary>
    Private Sub txtWorkStarted4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkStarted4.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtWorkEnding4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkEnding4.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。""还在继续的工作结束日期请填【至今】"
    End Sub

    Private Sub txtWorkPlace4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkPlace4.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "工作地点"
    End Sub

    Private Sub txtWorkUnit4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkUnit4.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "工作单位"
    End Sub

    Private Sub txtWorkTitle4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkTitle4.GotFocus
        SetSelectedCtrl(sender, lblWorkTitle4, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        getNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    ''' <summary>
    ''' Backspace clear for row 4 title box and lblWorkTitle4.
    ''' </summary>
    Private Sub txtWorkTitle4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWorkTitle4.KeyPress
        If e.KeyChar = Convert.ToChar(8) Then
            Me.txtWorkTitle4.Text = ""
            Me.lblWorkTitle4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Row 5 is the last row; the getters above also stop at index 5.
    ''' </summary>
    Private Sub txtWorkStarted5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkStarted5.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtWorkEnding5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkEnding5.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。""还在继续的工作结束日期请填【至今】"
    End Sub

    Private Sub txtWorkPlace5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkPlace5.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "工作地点"
    End Sub

    Private Sub txtWorkUnit5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkUnit5.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "工作单位"
    End Sub

    ''' <summary>
    ''' lblWorkTitle5 is registered with the row 5 title box, matching what getLblWorkTitle(5)
    ''' reads.
    ''' </summary>
    Private Sub txtWorkTitle5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWorkTitle5.GotFocus
        SetSelectedCtrl(sender, lblWorkTitle5, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        Dim txt As TextBoxEx = sender
        Dim nodeKey As String = txt.Tag
        getNode(nodeKey, g_tvCode, Nothing, False)
    End Sub

    ''' <summary>
    ''' Backspace clear for row 5; like the other rows it leaves e.Handled unset, so the key still
    ''' reaches the box.
    ''' </summary>
    Private Sub txtWorkTitle5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWorkTitle5.KeyPress
        If e.KeyChar = Convert.ToChar(8) Then
            Me.txtWorkTitle5.Text = ""
            Me.lblWorkTitle5.Text = ""
        End If
    End Sub


#End Region


End Class

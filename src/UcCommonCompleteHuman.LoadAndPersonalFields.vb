' Loads one person per Word table into DataGridView1, shows the current grid row in text boxes and
' code labels, and writes each edit straight back into that row. init fills the grid from the
' tables in range and then calls DataGridView1_CellClick, which sets selectedIndex and copies the
' row into the boxes. Every TextChanged handler writes to the row at selectedIndex, so
' selectedIndex must point at a valid row whenever the grid has rows. Grid columns 0 to 30 hold
' the displayed values and columns 31 to 39 hold the codes shown in the lbl*Code labels.
' initRowsCount and maxRowIndex record the row count after loading.
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class UcCommonCompleteHuman
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

#Region "Initialization"

    ''' <summary>
    ''' Loads one grid row for each Word table in range whose row 1, cell 7 is not empty. Word table
    ''' rows and cells are 1-based. Any exception, such as a table with fewer rows or cells than are
    ''' read here, ends the load silently and keeps the rows added so far. The counts are then set
    ''' from the rows added so far.
    ''' </summary>
    Private Sub init()
        Try
            ' The selection colours match an unselected cell, so a selected row keeps plain
            ' black-on-white colours.
            DataGridView1.DefaultCellStyle.SelectionBackColor = Color.White
            DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black
            DataGridView1.Rows.Clear()

            ' Reset before loading so that TextChanged handlers raised later target row 0 of the
            ' new grid.
            selectedIndex = 0
            ' i counts grid rows, not tables. A table whose row 1, cell 7 is empty is skipped
            ' without adding a row, so the two indices can differ.
            Dim i As Integer = 0
            For Each t As Microsoft.Office.Interop.Word.Table In range.Tables
                ' This cell is both the test for whether the table becomes a row and the value
                ' stored in grid column 0.
                Dim tmp As String = filterWordTableText(t.Rows(1).Cells(7).Range.Text)
                If Not IsEmpty(tmp) Then
                    ' The row is created with only columns 0 and 1, and every other column is
                    ' filled below by index. The grid therefore needs at least 40 columns, because
                    ' indices run up to 39.
                    DataGridView1.Rows.Add(New Object() {tmp, ""}) '防止第一列顺去'                
                    ' The table-to-grid mapping is not in column order. For example, Word row 2,
                    ' cell 2 goes to grid column 2, and row 1, cell 4 goes to column 3.
                    ' DataGridView1_CellClick reads the same column numbers back, so the two maps
                    ' must be changed together.
                    DataGridView1.Rows.Item(i).Cells(1).Value = filterWordTableText(t.Rows(1).Cells(2).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(3).Value = filterWordTableText(t.Rows(1).Cells(4).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(2).Value = filterWordTableText(t.Rows(2).Cells(2).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(9).Value = filterWordTableText(t.Rows(2).Cells(4).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(10).Value = filterWordTableText(t.Rows(2).Cells(6).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(11).Value = filterWordTableText(t.Rows(3).Cells(2).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(4).Value = filterWordTableText(t.Rows(3).Cells(4).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(12).Value = filterWordTableText(t.Rows(3).Cells(7).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(13).Value = filterWordTableText(t.Rows(4).Cells(2).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(14).Value = filterWordTableText(t.Rows(4).Cells(4).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(15).Value = filterWordTableText(t.Rows(4).Cells(7).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(5).Value = filterWordTableText(t.Rows(5).Cells(2).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(6).Value = filterWordTableText(t.Rows(5).Cells(4).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(16).Value = filterWordTableText(t.Rows(5).Cells(7).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(19).Value = filterWordTableText(t.Rows(6).Cells(2).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(20).Value = filterWordTableText(t.Rows(6).Cells(4).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(17).Value = filterWordTableText(t.Rows(7).Cells(2).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(18).Value = filterWordTableText(t.Rows(7).Cells(4).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(7).Value = filterWordTableText(t.Rows(8).Cells(2).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(8).Value = filterWordTableText(t.Rows(8).Cells(4).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(21).Value = filterWordTableText(t.Rows(9).Cells(2).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(23).Value = filterWordTableText(t.Rows(9).Cells(4).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(22).Value = filterWordTableText(t.Rows(9).Cells(7).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(24).Value = filterWordTableText(t.Rows(10).Cells(2).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(25).Value = filterWordTableText(t.Rows(10).Cells(5).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(26).Value = filterWordTableText(t.Rows(10).Cells(7).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(27).Value = filterWordTableText(t.Rows(11).Cells(2).Range.Text)
                    ' VB's And does not short-circuit, so both cells are read and filtered even
                    ' when the first is empty. Columns 28 and 29 are filled only when both values
                    ' are present. If either is empty, both stay blank, so a single value is
                    ' dropped rather than stored alone.
                    If Not IsEmpty(filterWordTableText(t.Rows(12).Cells(3).Range.Text)) And Not IsEmpty(filterWordTableText(t.Rows(12).Cells(5).Range.Text)) Then
                        DataGridView1.Rows.Item(i).Cells(28).Value = filterWordTableText(t.Rows(12).Cells(3).Range.Text)
                        DataGridView1.Rows.Item(i).Cells(29).Value = filterWordTableText(t.Rows(12).Cells(5).Range.Text)
                    End If
                    ' Word row 13 is never read. Row 14 is read by its first cell only, and it
                    ' goes to column 30, which feeds txtContribute.
                    DataGridView1.Rows.Item(i).Cells(30).Value = filterWordTableText(t.Rows(14).Cells(1).Range.Text)
                    ' Columns 31 to 39 take cells next to the displayed values, for example row 1,
                    ' cell 5 beside the value in row 1, cell 4. They are shown only in the code
                    ' labels, not in the text boxes.
                    DataGridView1.Rows.Item(i).Cells(31).Value = filterWordTableText(t.Rows(1).Cells(5).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(32).Value = filterWordTableText(t.Rows(2).Cells(7).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(33).Value = filterWordTableText(t.Rows(3).Cells(5).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(34).Value = filterWordTableText(t.Rows(3).Cells(8).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(35).Value = filterWordTableText(t.Rows(4).Cells(5).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(36).Value = filterWordTableText(t.Rows(5).Cells(5).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(37).Value = filterWordTableText(t.Rows(9).Cells(5).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(38).Value = filterWordTableText(t.Rows(10).Cells(3).Range.Text)
                    DataGridView1.Rows.Item(i).Cells(39).Value = filterWordTableText(t.Rows(10).Cells(8).Range.Text)
                    i = i + 1
                End If
            Next

            ' The handler ignores sender and e, so passing Nothing is enough to select the first
            ' row and fill the boxes. If no rows were added, it clears them instead.
            DataGridView1_CellClick(Nothing, Nothing)

            ' Both counts are the number of rows actually added, which can be lower than
            ' range.Tables.Count when tables are skipped.
            Me.initRowsCount = Me.DataGridView1.Rows.Count
            maxRowIndex = DataGridView1.Rows.Count
        Catch ex As Exception
            ' The row for a table that failed part-way was already added at the Rows.Add call, so
            ' it stays in the grid with only some columns filled and is included in these counts.
            ' An exception raised inside DataGridView1_CellClick also lands here.
            Me.initRowsCount = Me.DataGridView1.Rows.Count
            maxRowIndex = DataGridView1.Rows.Count
        End Try
    End Sub


#End Region

#Region "IUserControl"

    ''' <summary>
    ''' Also called directly by init. It works only from the grid's CurrentRow and never uses e, so
    ''' clicking a header cell reloads whatever row is current.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.Rows.Count > 0 Then
            ' After loading, the grid can have rows but no current row. Making cell (0, 0) current
            ' forces row 0, so CurrentRow below is not Nothing.
            If DataGridView1.CurrentRow Is Nothing Then
                Me.DataGridView1.Rows(0).Selected = True
                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(0).Cells(0)
            End If

            ' selectedIndex is set before any text box is filled. Each assignment below raises
            ' that box's TextChanged handler, which writes back into row selectedIndex. With this
            ' order, the write goes to the same row it was read from. Setting it afterwards would
            ' copy the new row's values into the previously selected row.
            selectedIndex = DataGridView1.CurrentRow.Index
            ' Cell values are Objects and are assigned to Text without conversion. An empty cell
            ' therefore shows as empty text.
            txtName.Text = DataGridView1.Rows.Item(selectedIndex).Cells(1).Value
            txtSex.Text = DataGridView1.Rows.Item(selectedIndex).Cells(3).Value
            txtRanking.Text = DataGridView1.Rows.Item(selectedIndex).Cells(0).Value
            txtBirth.Text = DataGridView1.Rows.Item(selectedIndex).Cells(2).Value
            txtBirthplace.Text = DataGridView1.Rows.Item(selectedIndex).Cells(9).Value
            txtNation.Text = DataGridView1.Rows.Item(selectedIndex).Cells(10).Value
            txtIdentity.Text = DataGridView1.Rows.Item(selectedIndex).Cells(11).Value
            txtParties.Text = DataGridView1.Rows.Item(selectedIndex).Cells(4).Value
            txtCountry.Text = DataGridView1.Rows.Item(selectedIndex).Cells(12).Value
            txtJob.Text = DataGridView1.Rows.Item(selectedIndex).Cells(13).Value
            txtTurtle.Text = DataGridView1.Rows.Item(selectedIndex).Cells(14).Value
            txtTurtleTime.Text = DataGridView1.Rows.Item(selectedIndex).Cells(15).Value
            txtCompany.Text = DataGridView1.Rows.Item(selectedIndex).Cells(5).Value
            txtCompanyAddress.Text = DataGridView1.Rows.Item(selectedIndex).Cells(6).Value
            txtCompanyPhone.Text = DataGridView1.Rows.Item(selectedIndex).Cells(16).Value
            txtPostalAddress.Text = DataGridView1.Rows.Item(selectedIndex).Cells(17).Value
            txtPostalCode.Text = DataGridView1.Rows.Item(selectedIndex).Cells(18).Value
            txtHomeAddress.Text = DataGridView1.Rows.Item(selectedIndex).Cells(19).Value
            txtHomePhohe.Text = DataGridView1.Rows.Item(selectedIndex).Cells(20).Value
            txtEmail.Text = DataGridView1.Rows.Item(selectedIndex).Cells(7).Value
            txtPhone.Text = DataGridView1.Rows.Item(selectedIndex).Cells(8).Value
            txtGraduateSchool.Text = DataGridView1.Rows.Item(selectedIndex).Cells(21).Value
            txtGraduationTime.Text = DataGridView1.Rows.Item(selectedIndex).Cells(22).Value
            txtDegreeOfEducation.Text = DataGridView1.Rows.Item(selectedIndex).Cells(23).Value
            txtTechnicalTitle.Text = DataGridView1.Rows.Item(selectedIndex).Cells(24).Value
            txtProfessionalExpertise.Text = DataGridView1.Rows.Item(selectedIndex).Cells(25).Value
            txtDegree.Text = DataGridView1.Rows.Item(selectedIndex).Cells(26).Value
            txtReward.Text = DataGridView1.Rows.Item(selectedIndex).Cells(27).Value
            txtJoinFrom.Text = DataGridView1.Rows.Item(selectedIndex).Cells(28).Value
            txtJoinTo.Text = DataGridView1.Rows.Item(selectedIndex).Cells(29).Value
            txtContribute.Text = DataGridView1.Rows.Item(selectedIndex).Cells(30).Value

            ' The code labels read columns 31 to 39, which hold the codes loaded alongside the
            ' displayed values. For example, column 31 comes from Word row 1, cell 5, next to the
            ' sex value in row 1, cell 4.
            lblSexCode.Text = DataGridView1.Rows.Item(selectedIndex).Cells(31).Value
            lblNationCode.Text = DataGridView1.Rows.Item(selectedIndex).Cells(32).Value
            lblPartiesCode.Text = DataGridView1.Rows.Item(selectedIndex).Cells(33).Value
            lblCountryCode.Text = DataGridView1.Rows.Item(selectedIndex).Cells(34).Value
            lblTurtleCode.Text = DataGridView1.Rows.Item(selectedIndex).Cells(35).Value
            lblCompanyAddressCode.Text = DataGridView1.Rows.Item(selectedIndex).Cells(36).Value
            lblDegreeOfEducationCode.Text = DataGridView1.Rows.Item(selectedIndex).Cells(37).Value
            lblTechnicalTitleCode.Text = DataGridView1.Rows.Item(selectedIndex).Cells(38).Value
            lblDegreeCode.Text = DataGridView1.Rows.Item(selectedIndex).Cells(39).Value
        Else
            ' With no rows there is nothing to show, so every box and label is blanked and
            ' selectedIndex goes back to 0. Each TextChanged handler skips its write-back when the
            ' grid is empty.
            If DataGridView1.Rows.Count = 0 Then
                selectedIndex = 0
                txtName.Text = ""
                txtSex.Text = ""
                txtRanking.Text = ""
                txtBirth.Text = ""
                txtBirthplace.Text = ""
                txtNation.Text = ""
                txtIdentity.Text = ""
                txtParties.Text = ""
                txtCountry.Text = ""
                txtJob.Text = ""
                txtTurtle.Text = ""
                txtTurtleTime.Text = ""
                txtCompany.Text = ""
                txtCompanyAddress.Text = ""
                txtCompanyPhone.Text = ""
                txtPostalAddress.Text = ""
                txtPostalCode.Text = ""
                txtHomeAddress.Text = ""
                txtHomePhohe.Text = ""
                txtEmail.Text = ""
                txtPhone.Text = ""
                txtGraduateSchool.Text = ""
                txtGraduationTime.Text = ""
                txtDegreeOfEducation.Text = ""
                txtTechnicalTitle.Text = ""
                txtProfessionalExpertise.Text = ""
                txtDegree.Text = ""
                txtReward.Text = ""
                txtJoinFrom.Text = ""
                txtJoinTo.Text = ""
                txtContribute.Text = ""

                lblSexCode.Text = ""
                lblNationCode.Text = ""
                lblPartiesCode.Text = ""
                lblCountryCode.Text = ""
                lblTurtleCode.Text = ""
                lblCompanyAddressCode.Text = ""
                lblDegreeOfEducationCode.Text = ""
                lblTechnicalTitleCode.Text = ""
                lblDegreeCode.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the row count stored by init, not the grid's live row count.
    ''' </summary>
    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        Return initRowsCount
    End Function

#End Region

#Region "简历姓名"

    ''' <summary>
    ''' Free-text fields pass Nothing for both controls, while code-backed fields such as txtSex
    ''' pass their text box and code label. The hint says to see the filling instructions and to
    ''' keep the name to about 15 characters.
    ''' </summary>
    Private Sub txtName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "参看填写说明。一般不超过15个字。"
    End Sub


    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        ' Spaces are rejected in names. Every other key is checked by CheckInputMaxBytes.
        If e.KeyChar = " "c Then
            e.Handled = True
        Else
            CheckInputMaxBytes(sender, e)
        End If


    End Sub

    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        ' The text is passed through bSubstring with the box's MaxLength and assigned back.
        ' Assigning a different value to Text raises TextChanged again, so the handler runs a
        ' second time on the shortened text.
        Dim txtBox As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)

        ' With no rows there is no target, so the edit stays only in the box.
        If DataGridView1.Rows.Count = 0 Then
        Else
            DataGridView1.Rows.Item(selectedIndex).Cells(1).Value = txtName.Text
        End If
    End Sub

#End Region

#Region "简历性别"

    ''' <summary>
    ''' Passing txtSex together with lblSexCode, instead of Nothing, is what separates the
    ''' code-backed fields from the free-text ones. getNode receives the box's Tag and the code tree
    ''' g_tvCode. The hint tells the user to pick a standard code from the code list.
    ''' </summary>
    Private Sub txtSex_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSex.GotFocus
        SetSelectedCtrl(txtSex, lblSexCode, False, g_tvCode)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
        getNode(Me.txtSex.Tag, g_tvCode, Nothing, False)
    End Sub

    ''' <summary>
    ''' Only the text is written back, to column 3. This handler does not touch column 31, which
    ''' holds the sex code shown in lblSexCode.
    ''' </summary>
    Private Sub txtSex_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSex.TextChanged
        If DataGridView1.Rows.Count = 0 Then
        Else
            DataGridView1.Rows.Item(selectedIndex).Cells(3).Value = txtSex.Text
        End If
    End Sub

#End Region

#Region "出生年月"

    Private Sub txtBirth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBirth.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The hint asks for YYYY-MM-DD and says to use 01 for an unknown day. Nothing here checks
        ' the format.
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtBirth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBirth.TextChanged
        If DataGridView1.Rows.Count = 0 Then
        Else
            ' The grid gets the trimmed value while the box keeps what was typed. For example, "
            ' 1980-05-01 " is stored as "1980-05-01".
            Dim d As String = txtBirth.Text.Trim
            DataGridView1.Rows.Item(selectedIndex).Cells(2).Value = d
        End If
    End Sub

#End Region

#Region "出生地"

    Private Sub txtBirthplace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBirthplace.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The hint limits the birthplace to 10 characters.
        g_lblHint.Text = "不超过10个字。"
    End Sub

    Private Sub txtBirthplace_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBirthplace.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtBirthplace_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBirthplace.TextChanged
        Dim txtBox As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        ' The same truncate-and-write-back pattern as txtName. The stored value is the text after
        ' bSubstring, in column 9.
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
        If DataGridView1.Rows.Count = 0 Then
        Else
            DataGridView1.Rows.Item(selectedIndex).Cells(9).Value = txtBirthplace.Text
        End If
    End Sub

#End Region

#Region "民族"

    Private Sub txtNation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNation.GotFocus
        ' The same code-field setup as txtSex, using lblNationCode. Here the hint is set after
        ' getNode instead of before it.
        SetSelectedCtrl(txtNation, lblNationCode, False, g_tvCode)
        getNode(Me.txtNation.Tag, g_tvCode, Nothing, False)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
    End Sub

    Private Sub txtNation_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNation.TextChanged
        If DataGridView1.Rows.Count = 0 Then
        Else
            ' Column 10 receives the nation text. The nation code in column 32 is not updated by
            ' this handler.
            DataGridView1.Rows.Item(selectedIndex).Cells(10).Value = txtNation.Text
        End If
    End Sub

#End Region

#Region "身份证件号码"

    Private Sub txtIdentity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentity.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The hint says the ID number is required, is generally at most 30 characters, and that
        ' military personnel enter their officer ID number. Only the length is enforced here,
        ' through CheckInputMaxBytes and bSubstring. Nothing here enforces that the field is
        ' required.
        g_lblHint.Text = "必需填写，－般不超过30个字符。军人填写军官证号。"
    End Sub

    Private Sub txtIdentity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentity.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtIdentity_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentity.TextChanged
        Dim txtBox As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
        If DataGridView1.Rows.Count = 0 Then
        Else
            ' The identity number is stored in column 11, which init filled from Word row 3, cell
            ' 2.
            DataGridView1.Rows.Item(selectedIndex).Cells(11).Value = txtIdentity.Text
        End If
    End Sub

#End Region

#Region "政治面貌"

    Private Sub txtParties_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtParties.GotFocus
        ' The code-field setup, using lblPartiesCode.
        SetSelectedCtrl(txtParties, lblPartiesCode, False, g_tvCode)
        getNode(Me.txtParties.Tag, g_tvCode, Nothing, False)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
    End Sub
    Private Sub txtParties_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtParties.TextChanged
        If DataGridView1.Rows.Count = 0 Then
        Else
            ' The text goes to column 4, while its code stays in column 33.
            DataGridView1.Rows.Item(selectedIndex).Cells(4).Value = txtParties.Text
        End If
    End Sub

#End Region

#Region "国籍"
    Private Sub txtCountry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCountry.GotFocus
        ' The code-field setup, using lblCountryCode.
        SetSelectedCtrl(txtCountry, lblCountryCode, False, g_tvCode)
        getNode(Me.txtCountry.Tag, g_tvCode, Nothing, False)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
    End Sub

    Private Sub txtCountry_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCountry.TextChanged
        If DataGridView1.Rows.Count = 0 Then
        Else
            ' The nationality text goes to column 12, and its code column 34 is not touched here.
            DataGridView1.Rows.Item(selectedIndex).Cells(12).Value = txtCountry.Text
        End If
    End Sub

#End Region

#Region "职务"

    Private Sub txtJob_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJob.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The hint limits the job title to 10 characters.
        g_lblHint.Text = "参看填写说明。不超过10个字。"
    End Sub

    Private Sub txtJob_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJob.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtJob_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJob.TextChanged
        Dim txtBox As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        ' Truncated to MaxLength before being stored in column 13.
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
        If DataGridView1.Rows.Count = 0 Then
        Else
            DataGridView1.Rows.Item(selectedIndex).Cells(13).Value = txtJob.Text
        End If
    End Sub

#End Region

#Region "行政级别"

    Private Sub txtTurtle_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTurtle.GotFocus
        ' The code-field setup, using lblTurtleCode. g_tvCode is the same tree passed by every
        ' other code field.
        SetSelectedCtrl(txtTurtle, lblTurtleCode, False, g_tvCode)

        getNode(Me.txtTurtle.Tag, g_tvCode, Nothing, False)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
    End Sub

    Private Sub txtTurtle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTurtle.TextChanged
        If DataGridView1.Rows.Count = 0 Then
        Else
            ' Column 14 receives the text. Its code lives in column 35.
            DataGridView1.Rows.Item(selectedIndex).Cells(14).Value = txtTurtle.Text
        End If
    End Sub

#End Region

#Region "行政级别时间"

    Private Sub txtTurtleTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTurtleTime.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The same date hint as txtBirth.
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtTurtleTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTurtleTime.KeyPress
        ' The Enter key character is swallowed, so pressing Enter adds nothing to this box. Other
        ' keys have no length check here.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTurtleTime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTurtleTime.TextChanged
        If DataGridView1.Rows.Count = 0 Then
        Else
            ' Trimmed before storing in column 15, like txtBirth.
            DataGridView1.Rows.Item(selectedIndex).Cells(15).Value = txtTurtleTime.Text.Trim
        End If
    End Sub

#End Region

#Region "单位"
    Private Sub txtCompany_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompany.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The hint limits the company name to 20 characters.
        g_lblHint.Text = "不超过20个字"
    End Sub


    Private Sub txtCompany_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCompany.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtCompany_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompany.TextChanged
        Dim txtBox As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        ' The same truncate-and-write-back pattern, targeting column 5.
        txtBox.Text = bSubstring(txtBox.Text, txtBox.MaxLength)
        If DataGridView1.Rows.Count = 0 Then
        Else
            DataGridView1.Rows.Item(selectedIndex).Cells(5).Value = txtCompany.Text
        End If
    End Sub
#End Region

#Region "单位地址"

    Private Sub txtCompanyAddress_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompanyAddress.GotFocus
        ' The code-field setup, using lblCompanyAddressCode. The company address is chosen from
        ' codes rather than typed freely.
        SetSelectedCtrl(txtCompanyAddress, lblCompanyAddressCode, False, g_tvCode)
        getNode(Me.txtCompanyAddress.Tag, g_tvCode, Nothing, False)
        g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
    End Sub

    Private Sub txtCompanyAddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompanyAddress.TextChanged
        If DataGridView1.Rows.Count = 0 Then
        Else
            ' The address text goes to column 6, and its code column 36 is left as loaded.
            DataGridView1.Rows.Item(selectedIndex).Cells(6).Value = txtCompanyAddress.Text
        End If
    End Sub

#End Region

#Region "单位电话"
    Private Sub txtCompanyPhone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompanyPhone.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The hint asks for at most 20 characters, with the area code before the number, such as
        ' 010-12345678.
        g_lblHint.Text = "不超过20个字符，应在电话号码前写明区号，如010-12345678。"
    End Sub

    Private Sub txtCompanyPhone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCompanyPhone.KeyPress
        ' Only the byte limit from CheckInputMaxBytes applies to keystrokes here.
        CheckInputMaxBytes(sender, e)
    End Sub

#End Region

End Class

' Checks every row of the contributor grid, then writes the rows into the Word document, one form
' table per person. check walks the grid from top to bottom. For each row it selects the row and
' raises the grid's click handler, then tests that row's cells for required values and for date,
' phone and e-mail formats. It stops at the first failure, showing a message and focusing the
' matching text box. InsertToWord blanks the data cells of the first table in the range field,
' copies it, fills table i + 1 from grid row i, and writes the comma-joined names to the 主要完成人
' bookmark. Both methods read cells by fixed column index, so the grid's column order and the Word
' table layout must stay in step with these indexes.
Imports Microsoft.Office.Interop

Partial Public Class UcCommonCompleteHuman
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    'Word中的Human书签区域

    '检查数据
    Private Function check() As Boolean
        Call SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)

        Dim row As Integer
        Dim Birth As String, Birthplace As String, Company As String, CompanyAddress As String
        Dim CompanyPhone As String, Degree As String, DegreeOfEducation As String, Email As String
        Dim GraduationTime As String, HomeAddress As String, Identity As String, JoinFrom As String
        Dim JoinTo As String, Name As String, Nation As String, Parties As String, Phone As String
        Dim PostalAddress As String, PostalCode As String, ProfessionalExpertise As String, Sex As String
        Dim TechnicalTitle As String, Turtle As String, TurtleTime As String, Rank As String, Country As String

        ' Returns True only when every row passes. With zero rows the loop body never runs and the
        ' method returns True. Within a row the checks run in the fixed order below, so a row with
        ' several faults reports only the first one, and later rows are not checked.
        For row = 0 To dataGridView1.Rows.Count - 1
            ' Each cell value is an Object assigned to a String. The indexes do not follow column
            ' order: Birth is column 2 and Sex column 3, while Turtle is 14 and CompanyPhone 16.
            ' Column 0 (Rank) is used only in the messages, so an error on the second row names
            ' whatever that row's column 0 holds, not necessarily 2.
            Rank = dataGridView1.Rows(row).Cells(0).Value
            Name = dataGridView1.Rows(row).Cells(1).Value
            Sex = dataGridView1.Rows(row).Cells(3).Value
            Birth = dataGridView1.Rows(row).Cells(2).Value
            Birthplace = dataGridView1.Rows(row).Cells(9).Value
            Nation = dataGridView1.Rows(row).Cells(10).Value
            Identity = dataGridView1.Rows(row).Cells(11).Value
            Parties = dataGridView1.Rows(row).Cells(4).Value
            Country = dataGridView1.Rows(row).Cells(12).Value
            Turtle = dataGridView1.Rows(row).Cells(14).Value
            Company = dataGridView1.Rows(row).Cells(5).Value
            CompanyAddress = dataGridView1.Rows(row).Cells(6).Value
            CompanyPhone = dataGridView1.Rows(row).Cells(16).Value
            HomeAddress = dataGridView1.Rows(row).Cells(19).Value
            PostalAddress = dataGridView1.Rows(row).Cells(17).Value
            PostalCode = dataGridView1.Rows(row).Cells(18).Value
            DegreeOfEducation = dataGridView1.Rows(row).Cells(23).Value
            TechnicalTitle = dataGridView1.Rows(row).Cells(24).Value
            Degree = dataGridView1.Rows(row).Cells(26).Value
            Email = dataGridView1.Rows(row).Cells(7).Value
            Phone = dataGridView1.Rows(row).Cells(8).Value
            ProfessionalExpertise = dataGridView1.Rows(row).Cells(25).Value

            ' Selecting the row, moving the current cell to its first column and calling
            ' dataGridView1_CellClick with Nothing arguments all happen before any check on the
            ' row. The Focus calls and the join-date comparison below act on the form's text
            ' boxes. They therefore refer to this row only as far as that handler fills the boxes
            ' from the selected row.
            dataGridView1.Rows(row).Selected = True
            dataGridView1.CurrentCell = dataGridView1.Rows(row).Cells(0)
            dataGridView1_CellClick(Nothing, Nothing)

            '检查数据
            If IsEmpty(Trim(Name)) Then
                MsgBox("排名" & Rank & "的姓名 不能为空", , "提示")
                txtName.Focus()
                Return False
            End If
            ' Like the name check above, each required field is trimmed before IsEmpty, so a cell
            ' holding only spaces is rejected the same as a blank one.
            If IsEmpty(Trim(Sex)) Then
                MsgBox("排名" & Rank & "的性别 不能为空", , "提示")
                txtSex.Focus()
                Return False
            End If
            If IsEmpty(Trim(Birth)) Then
                MsgBox("排名" & Rank & "的出生日期 不能为空", , "提示")
                txtBirth.Focus()
                Return False
            End If
            ' This runs only after the empty check on Birth has passed, so a missing birth date
            ' gets the "cannot be empty" message rather than the format one. The format is judged
            ' by UtilsModule.IsDate on the untrimmed cell text, and the message shows the
            ' yyyy-MM-dd form as its example.
            If UtilsModule.IsDate(Birth) = False Then
                MsgBox("排名" & Rank & "的出生日期 格式不正确 如：2014-01-01", , "提示")
                txtBirth.Focus()
                Return False
            End If
            If IsEmpty(Trim(Birthplace)) Then
                MsgBox("排名" & Rank & "的出生地 不能为空", , "提示")
                txtBirthplace.Focus()
                Return False
            End If
            If IsEmpty(Trim(Nation)) Then
                MsgBox("排名" & Rank & "的民族 不能为空", , "提示")
                txtNation.Focus()
                Return False
            End If
            If IsEmpty(Trim(Identity)) Then
                MsgBox("排名" & Rank & "的身份证 不能为空", , "提示")
                txtIdentity.Focus()
                Return False
            End If
            If IsEmpty(Trim(Parties)) Then
                MsgBox("排名" & Rank & "的党派 不能为空", , "提示")
                txtParties.Focus()
                Return False
            End If
            If IsEmpty(Trim(Country)) Then
                MsgBox("排名" & Rank & "的国籍 不能为空", , "提示")
                txtCountry.Focus()
                Return False
            End If
            If IsEmpty(Trim(Turtle)) Then
                MsgBox("排名" & Rank & "的归国人员 不能为空", , "提示")
                txtTurtle.Focus()
                Return False
            End If
            If IsEmpty(Trim(Company)) Then
                MsgBox("排名" & Rank & "的工作单位 不能为空", , "提示")
                txtCompany.Focus()
                Return False
            End If
            If IsEmpty(Trim(CompanyAddress)) Then
                MsgBox("排名" & Rank & "的所在地 不能为空", , "提示")
                txtCompanyAddress.Focus()
                Return False
            End If
            If IsEmpty(Trim(CompanyPhone)) Then
                MsgBox("排名" & Rank & "的办公电话 不能为空", , "提示")
                txtCompanyPhone.Focus()
                Return False
            End If

            ' CompanyPhone follows the same two steps: it must be non-empty, then its trimmed text
            ' must pass IsPhone. The mobile phone in column 8 gets only the empty check and no
            ' format check.
            If IsPhone(Trim(CompanyPhone)) = False Then
                MsgBox("排名" & Rank & "的办公电话 格式不正确", , "提示")
                txtCompanyPhone.Focus()
                Return False
            End If
            If IsEmpty(Trim(PostalAddress)) Then
                MsgBox("排名" & Rank & "的通讯地址 不能为空", , "提示")
                txtPostalAddress.Focus()
                Return False
            End If
            If IsEmpty(Trim(PostalCode)) Then
                MsgBox("排名" & Rank & "的邮编 不能为空", , "提示")
                txtPostalCode.Focus()
                Return False
            End If
            If IsEmpty(Trim(HomeAddress)) Then
                MsgBox("排名" & Rank & "的家庭住址 不能为空", , "提示")
                txtHomeAddress.Focus()
                Return False
            End If
            If IsEmpty(Trim(Email)) Then
                MsgBox("排名" & Rank & "的电子邮箱 不能为空", , "提示")
                txtEmail.Focus()
                Return False
            End If
            ' Email is checked the same way, first for presence and then with IsEmail on the
            ' trimmed text.
            If IsEmail(Trim(Email)) = False Then
                MsgBox("排名" & Rank & "的电子邮箱 格式不正确", , "提示")
                txtEmail.Focus()
                Return False
            End If
            If IsEmpty(Trim(Phone)) Then
                MsgBox("排名" & Rank & "的移动电话 不能为空", , "提示")
                txtPhone.Focus()
                Return False
            End If
            If IsEmpty(Trim(Degree)) Then
                MsgBox("排名" & Rank & "的最高学位 不能为空", , "提示")
                txtDegree.Focus()
                Return False
            End If
            If IsEmpty(Trim(TechnicalTitle)) Then
                MsgBox("排名" & Rank & "的技术职称 不能为空", , "提示")
                txtTechnicalTitle.Focus()
                Return False
            End If
            If IsEmpty(Trim(ProfessionalExpertise)) Then
                MsgBox("排名" & Rank & "的专业、专长 不能为空", , "提示")
                txtProfessionalExpertise.Focus()
                Return False
            End If
            If IsEmpty(Trim(DegreeOfEducation)) Then
                MsgBox("排名" & Rank & "的文化程度 不能为空", , "提示")
                txtDegreeOfEducation.Focus()
                Return False
            End If
            ' The four dates from here on are optional. Each is read only at this point and
            ' checked with IsDate only when IsEmpty reports a value, without trimming. An empty
            ' return-time, graduation-time or join-date cell therefore passes.
            TurtleTime = dataGridView1.Rows(row).Cells(15).Value
            If IsEmpty(TurtleTime) = False Then
                If UtilsModule.IsDate(TurtleTime) = False Then
                    MsgBox("排名" & Rank & "的归国时间 格式不正确 如：2014-01-01", , "提示")
                    txtTurtleTime.Focus()
                    Return False
                End If
            End If

            GraduationTime = dataGridView1.Rows(row).Cells(22).Value
            If IsEmpty(GraduationTime) = False Then
                If UtilsModule.IsDate(GraduationTime) = False Then
                    MsgBox("排名" & Rank & "的毕业时间 格式不正确 如：2014-01-01", , "提示")
                    txtGraduationTime.Focus()
                    Return False
                End If
            End If

            JoinFrom = dataGridView1.Rows(row).Cells(28).Value
            If IsEmpty(JoinFrom) = False Then
                If UtilsModule.IsDate(JoinFrom) = False Then
                    MsgBox("排名" & Rank & "的参与项目开始时间 格式不正确 如：2014-01-01", , "提示")
                    txtJoinFrom.Focus()
                    Return False
                End If
            End If

            JoinTo = dataGridView1.Rows(row).Cells(29).Value
            If IsEmpty(JoinTo) = False Then
                If UtilsModule.IsDate(JoinTo) = False Then
                    MsgBox("排名" & Rank & "的参与项目结束时间 格式不正确 如：2014-01-01", , "提示")
                    txtJoinTo.Focus()
                    Return False
                End If
            End If
            ' This start-before-end check reads txtJoinFrom and txtJoinTo rather than cells 28 and
            ' 29 just checked, and parses them with Date.Parse. Date.Compare above zero means the
            ' start is later, so 2014-03-01 to 2014-01-01 is rejected while equal dates pass.
            ' Unlike the other messages, this one does not name the rank.
            If (IsEmpty(txtJoinFrom.Text) = False) And (IsEmpty(txtJoinTo.Text) = False) Then
                Dim joinFrom1 As Date = Date.Parse(txtJoinFrom.Text)
                Dim joinTo1 As Date = Date.Parse(txtJoinTo.Text)
                If Date.Compare(joinFrom1, joinTo1) > 0 Then
                    MsgBox("参与项目开始时间大于结束时间，请重新填写", , "提示")
                    txtJoinFrom.Focus()
                    Return False
                End If
            End If
        Next

        ' Reached only after every row has passed every check; the last row checked stays selected
        ' in the grid.
        Return True

    End Function

    '从窗体插入复制得到的多个空的“主要完成人”有序列表截取到word文档中
    Private Sub InsertToWord()
        ' Fills the Word document from the grid, one table per grid row, reading the cells as they
        ' are with no checks of its own.
        Dim oTable As Word.Table
        Dim i As Integer, str As String = ""
        ' range is a Word.Range held by the class. Word collections count from 1, so Tables()(1)
        ' is the first table inside it.
        oTable = range.Tables()(1)

        ' Blanks exactly the 40 cells that the loop below writes, including row 12 cells 3 and 5,
        ' so this table no longer holds its old text there. Row 12 is written only when both join
        ' dates exist; otherwise those two cells keep whatever the copied table holds.
        oTable.Rows(1).Cells(2).Range.Text = ""
        oTable.Rows(1).Cells(4).Range.Text = ""
        oTable.Rows(1).Cells(5).Range.Text = ""
        oTable.Rows(1).Cells(7).Range.Text = ""
        oTable.Rows(2).Cells(2).Range.Text = ""
        oTable.Rows(2).Cells(4).Range.Text = ""
        oTable.Rows(2).Cells(6).Range.Text = ""
        oTable.Rows(2).Cells(7).Range.Text = ""
        oTable.Rows(3).Cells(2).Range.Text = ""
        oTable.Rows(3).Cells(4).Range.Text = ""
        oTable.Rows(3).Cells(5).Range.Text = ""
        oTable.Rows(3).Cells(7).Range.Text = ""
        oTable.Rows(3).Cells(8).Range.Text = ""
        oTable.Rows(4).Cells(2).Range.Text = ""
        oTable.Rows(4).Cells(4).Range.Text = ""
        oTable.Rows(4).Cells(5).Range.Text = ""
        oTable.Rows(4).Cells(7).Range.Text = ""
        oTable.Rows(5).Cells(2).Range.Text = ""
        oTable.Rows(5).Cells(4).Range.Text = ""
        oTable.Rows(5).Cells(5).Range.Text = ""
        oTable.Rows(5).Cells(7).Range.Text = ""
        oTable.Rows(6).Cells(2).Range.Text = ""
        oTable.Rows(6).Cells(4).Range.Text = ""
        oTable.Rows(7).Cells(2).Range.Text = ""
        oTable.Rows(7).Cells(4).Range.Text = ""
        oTable.Rows(8).Cells(2).Range.Text = ""
        oTable.Rows(8).Cells(4).Range.Text = ""
        oTable.Rows(9).Cells(2).Range.Text = ""
        oTable.Rows(9).Cells(4).Range.Text = ""
        oTable.Rows(9).Cells(5).Range.Text = ""
        oTable.Rows(9).Cells(7).Range.Text = ""
        oTable.Rows(10).Cells(2).Range.Text = ""
        oTable.Rows(10).Cells(3).Range.Text = ""
        oTable.Rows(10).Cells(5).Range.Text = ""
        oTable.Rows(10).Cells(7).Range.Text = ""
        oTable.Rows(10).Cells(8).Range.Text = ""
        oTable.Rows(11).Cells(2).Range.Text = ""
        oTable.Rows(12).Cells(3).Range.Text = ""
        oTable.Rows(12).Cells(5).Range.Text = ""
        oTable.Rows(14).Cells(1).Range.Text = ""

        ' Deletes the range's content, after which CopyAndPaste is called with Rows.Count - 1, one
        ' less than the number of people. The loop then indexes tables 1 to Rows.Count inside
        ' range, so three grid rows need tables 1 to 3 in grid order. With an empty grid the loop
        ' does not run and the bookmark receives an empty string.
        range.Delete()

        '复制表格
        range.CopyAndPaste(dataGridView1.Rows.Count - 1)

        '填入数据
        For i = 0 To dataGridView1.Rows.Count - 1
            Dim theTable As Word.Table
            ' Table i + 1 belongs to grid row i because Word tables are counted from 1 and grid
            ' rows from 0.
            theTable = range.Tables()(i + 1)
            ' Each assignment replaces the whole text of one table cell with a grid value
            ' converted to text. The pairing follows no column order: row 1 takes name (column 1)
            ' and sex (3), and row 2 takes birth (2), birthplace (9) and nation (10).
            theTable.Rows(1).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(1).Value
            theTable.Rows(1).Cells(4).Range.Text = dataGridView1.Rows(i).Cells(3).Value
            ' The sequence number is the row's position plus one, not column 0 of the grid, so the
            ' second row always prints 2 whatever its rank cell holds.
            theTable.Rows(1).Cells(7).Range.Text = i + 1
            theTable.Rows(2).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(2).Value
            theTable.Rows(2).Cells(4).Range.Text = dataGridView1.Rows(i).Cells(9).Value
            theTable.Rows(2).Cells(6).Range.Text = dataGridView1.Rows(i).Cells(10).Value
            theTable.Rows(3).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(11).Value
            theTable.Rows(3).Cells(4).Range.Text = dataGridView1.Rows(i).Cells(4).Value
            theTable.Rows(3).Cells(7).Range.Text = dataGridView1.Rows(i).Cells(12).Value
            theTable.Rows(4).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(13).Value
            theTable.Rows(4).Cells(4).Range.Text = dataGridView1.Rows(i).Cells(14).Value
            theTable.Rows(4).Cells(7).Range.Text = dataGridView1.Rows(i).Cells(15).Value
            theTable.Rows(5).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(5).Value
            theTable.Rows(5).Cells(4).Range.Text = dataGridView1.Rows(i).Cells(6).Value
            theTable.Rows(5).Cells(7).Range.Text = dataGridView1.Rows(i).Cells(16).Value
            theTable.Rows(6).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(19).Value
            theTable.Rows(6).Cells(4).Range.Text = dataGridView1.Rows(i).Cells(20).Value
            theTable.Rows(7).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(17).Value
            theTable.Rows(7).Cells(4).Range.Text = dataGridView1.Rows(i).Cells(18).Value
            theTable.Rows(8).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(7).Value
            theTable.Rows(8).Cells(4).Range.Text = dataGridView1.Rows(i).Cells(8).Value
            theTable.Rows(9).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(21).Value
            theTable.Rows(9).Cells(4).Range.Text = dataGridView1.Rows(i).Cells(23).Value
            theTable.Rows(9).Cells(7).Range.Text = dataGridView1.Rows(i).Cells(22).Value
            theTable.Rows(10).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(24).Value
            theTable.Rows(10).Cells(5).Range.Text = dataGridView1.Rows(i).Cells(25).Value
            theTable.Rows(10).Cells(7).Range.Text = dataGridView1.Rows(i).Cells(26).Value
            theTable.Rows(11).Cells(2).Range.Text = dataGridView1.Rows(i).Cells(27).Value

            ' Both project dates must be present before either is written, so a row with only a
            ' start date leaves both cells untouched. And evaluates both sides before combining
            ' them.
            If (IsEmpty(dataGridView1.Rows(i).Cells(28).Value) = False) And (IsEmpty(dataGridView1.Rows(i).Cells(29).Value) = False) Then
                theTable.Rows(12).Cells(3).Range.Text = dataGridView1.Rows(i).Cells(28).Value
                theTable.Rows(12).Cells(5).Range.Text = dataGridView1.Rows(i).Cells(29).Value
            End If

            ' Columns 30 to 39 fill the rest of the cleared cells, starting with row 14 cell 1.
            ' check looks at none of these columns, nor at 13, 20, 21 or 27, so they go into the
            ' document as entered.
            theTable.Rows(14).Cells(1).Range.Text = dataGridView1.Rows(i).Cells(30).Value
            theTable.Rows(1).Cells(5).Range.Text = dataGridView1.Rows(i).Cells(31).Value
            theTable.Rows(2).Cells(7).Range.Text = dataGridView1.Rows(i).Cells(32).Value
            theTable.Rows(3).Cells(5).Range.Text = dataGridView1.Rows(i).Cells(33).Value
            theTable.Rows(3).Cells(8).Range.Text = dataGridView1.Rows(i).Cells(34).Value
            theTable.Rows(4).Cells(5).Range.Text = dataGridView1.Rows(i).Cells(35).Value
            theTable.Rows(5).Cells(5).Range.Text = dataGridView1.Rows(i).Cells(36).Value
            theTable.Rows(9).Cells(5).Range.Text = dataGridView1.Rows(i).Cells(37).Value
            theTable.Rows(10).Cells(3).Range.Text = dataGridView1.Rows(i).Cells(38).Value
            theTable.Rows(10).Cells(8).Range.Text = dataGridView1.Rows(i).Cells(39).Value

            ' Builds the text for the bookmark from each row's column 1, joined with commas and
            ' with no trailing comma: rows named A, B and C give "A,B,C". ToString is called
            ' directly on the cell value, so each name cell must hold a value.
            str = str & dataGridView1.Rows(i).Cells(1).Value.ToString
            If i <> dataGridView1.Rows.Count - 1 Then
                str = str & ","
            End If
        Next

        '更新书签
        InputDocByBookmark("主要完成人", str)

    End Sub
End Class

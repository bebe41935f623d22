' Edits a list of award entries kept in Word tables inside a bookmarked range, showing them in
' DataGridView1 with one text box per field for the selected row. init reads the tables into the
' grid, and each text box's TextChanged writes straight back into the selected grid row. Add, Del,
' MoveUp and MoveDown change only the grid. Nothing reaches Word until Save, which validates with
' Check, rewrites the tables from the grid through InsertToWord and then reloads with Cancel. The
' shared selectedIndex ties the text boxes to one grid row, and DataGridView1_CellClick is called
' with Nothing arguments after each change to resync it.
Imports Word = Microsoft.Office.Interop.Word

Public Class UcCommonWinAward
    Implements IUserControl
    ''' <summary>
    ''' Index of the grid row the text boxes edit. Every TextChanged handler writes into this row,
    ''' so it must be updated before the text boxes are refilled.
    ''' </summary>
    Private selectedIndex As Integer
    ''' <summary>
    ''' Grid row count after the last init, reported by GetRowsCount; later Add and Del do not
    ''' change it.
    ''' </summary>
    Private initRowsCount As Integer
    ''' <summary>
    ''' Last sequence number handed out. Add increments it, so a new row gets the next number after
    ''' the count loaded by init.
    ''' </summary>
    Private maxRowIndex As Integer

    ''' <summary>
    ''' Number of grid rows per Word table. It is used both for numbering rows across tables and for
    ''' splitting the grid back into tables on save.
    ''' </summary>
    Dim tableMaxRowCount As Integer = 13
    ''' <summary>
    ''' First Word table row holding data; rows above it are never read or written.
    ''' </summary>
    Dim tableRowStart As Integer = 2

    ''' <summary>
    ''' Bookmarked span of the Word document whose tables hold the data; init and InsertToWord both
    ''' go through it.
    ''' </summary>
    Private range As BookMarksRange

    Public Sub New()
        InitializeComponent()

        Me.DataGridView1.DefaultCellStyle.SelectionBackColor = Color.White              '设置固定行的选中颜色
        Me.DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black

      
        ' With this constructor range stays Nothing, so the loop in init throws at once, the Catch
        ' sets both counters to zero and the grid stays empty.
        init()

        '// 停靠整个窗体
        Dock = DockStyle.Fill

    End Sub
    ''' <summary>
    ''' The range must be built before init, because init reads its tables.
    ''' </summary>
    Public Sub New(ByRef bookMarkStart As String, ByRef bookMarkEnd As String)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.DataGridView1.DefaultCellStyle.SelectionBackColor = Color.White              '设置固定行的选中颜色
        Me.DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black


        '在此算不算方法嵌套
        range = New BookMarksRange(bookMarkStart, bookMarkEnd)
        init()

        '// 停靠整个窗体
        Dock = DockStyle.Fill


    End Sub
    Private Sub init()

        ' The grid is cleared first, so calling init again after edits discards them and reloads
        ' from Word.
        Dim aTable As Word.Table
        DataGridView1.Rows.Clear()
        selectedIndex = 0
        ' Any failure while reading stops filling part way and is swallowed. The counters then
        ' match the rows read so far.
        Try
            Dim i As Integer = 0
            For Each aTable In range.Tables
                ' The last row of each table is not read.
                For row = tableRowStart To aTable.Rows.Count - 1 Step 1 '遍历当前表所有行
                    ' Rows whose first cell is empty after filtering are skipped, but numbering
                    ' still follows the row's position. A blank table row therefore leaves a gap
                    ' in the numbers.
                    If Not IsEmpty(filterWordTableText(aTable.Cell(row, 1).Range.Text)) Then
                        ' Number = position in table + 13 per earlier table. For example, the
                        ' second table (i = 1) at row 2 gives 2 - 2 + 1 + 13 = 14.
                        DataGridView1.Rows.Add(row - tableRowStart + 1 + i * tableMaxRowCount, _
                                               filterWordTableText(aTable.Cell(row, 1).Range.Text), _
                                               filterWordTableText(aTable.Cell(row, 2).Range.Text), _
                                               filterWordTableText(aTable.Cell(row, 3).Range.Text), _
                                               filterWordTableText(aTable.Cell(row, 4).Range.Text), _
                                               filterWordTableText(aTable.Cell(row, 5).Range.Text))
                    End If
                Next
                i = i + 1
            Next
            ' Selects row 0 if nothing is current and fills the text boxes from it.
            DataGridView1_CellClick(Nothing, Nothing)
            initRowsCount = DataGridView1.Rows.Count
            maxRowIndex = DataGridView1.Rows.Count
        Catch ex As Exception
            initRowsCount = DataGridView1.Rows.Count
            maxRowIndex = DataGridView1.Rows.Count
        End Try
    End Sub

    Public Sub Edit() Implements IUserControl.Edit
        SetEnable(True)
        ' EditClick returns the next state object, which replaces the stored one for the current
        ' control.
        _UCStateTables.Item(_CurrentUCIndex) = _UCStateTables.Item(_CurrentUCIndex).EditClick()
        If DataGridView1.Rows.Count = 0 Then
            ' An empty list gets a first blank row at once. The call goes through the shared
            ' _UCTables entry, and the state is then advanced with AddClick.
            _UCTables(_CurrentUCIndex).Add()
            _UCStateTables.Item(_CurrentUCIndex) = _UCStateTables.Item(_CurrentUCIndex).AddClick()
        End If

    End Sub

    Public Sub Cancel() Implements IUserControl.Cancel
        SetEnable(False)
        ' Reloads the grid from Word, throwing away every unsaved grid change.
        init()
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    Public Function Save() As Boolean Implements IUserControl.Save
        If Check() Then
            InsertToWord()
            ' Cancel here disables the text boxes and rereads the freshly written tables, which
            ' also refreshes initRowsCount.
            Cancel()
            Return True
        End If
        Return False
    End Function

    Public Function Add() As Boolean Implements IUserControl.Add

        maxRowIndex += 1
        ' Only the number and an empty name are set; the other cells stay Nothing until a text box
        ' writes them.
        DataGridView1.Rows.Add(maxRowIndex, "")
        ' Making the new last row current is what lets CellClick point selectedIndex and the text
        ' boxes at it.
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)
        selectedIndex = DataGridView1.CurrentRow.Index
        DataGridView1_CellClick(Nothing, Nothing)
        Return True
    End Function

    Public Sub Del() Implements IUserControl.Del

        ' Removes the row at selectedIndex, then takes whatever row the grid makes current as the
        ' new selection.
        DataGridView1.Rows.Remove(DataGridView1.Rows(selectedIndex))
        If DataGridView1.Rows.Count > 0 Then
            selectedIndex = DataGridView1.CurrentRow.Index
        End If
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Swaps all six cell values of two rows, the number column included, so each entry keeps its
    ''' number while its position changes. The selection then follows the moved entry, so repeated
    ''' moves keep acting on the same entry.
    ''' </summary>
    Private Sub MoveRow(ByVal currentIndex As Integer, ByVal moveIndex As Integer)
        Dim num As String = DataGridView1.Rows(currentIndex).Cells(0).Value
        Dim name As String = DataGridView1.Rows(currentIndex).Cells(1).Value
        Dim time As String = DataGridView1.Rows(currentIndex).Cells(2).Value
        Dim title As String = DataGridView1.Rows(currentIndex).Cells(3).Value
        Dim level As String = DataGridView1.Rows(currentIndex).Cells(4).Value
        Dim department As String = DataGridView1.Rows(currentIndex).Cells(5).Value

        Dim num_m As String = DataGridView1.Rows(moveIndex).Cells(0).Value
        Dim name_m As String = DataGridView1.Rows(moveIndex).Cells(1).Value
        Dim time_m As String = DataGridView1.Rows(moveIndex).Cells(2).Value
        Dim title_m As String = DataGridView1.Rows(moveIndex).Cells(3).Value
        Dim level_m As String = DataGridView1.Rows(moveIndex).Cells(4).Value
        Dim department_m As String = DataGridView1.Rows(moveIndex).Cells(5).Value

        DataGridView1.Rows(moveIndex).Cells(0).Value = num
        DataGridView1.Rows(moveIndex).Cells(1).Value = name
        DataGridView1.Rows(moveIndex).Cells(2).Value = time
        DataGridView1.Rows(moveIndex).Cells(3).Value = title
        DataGridView1.Rows(moveIndex).Cells(4).Value = level
        DataGridView1.Rows(moveIndex).Cells(5).Value = department
        DataGridView1.Rows(currentIndex).Cells(0).Value = num_m
        DataGridView1.Rows(currentIndex).Cells(1).Value = name_m
        DataGridView1.Rows(currentIndex).Cells(2).Value = time_m
        DataGridView1.Rows(currentIndex).Cells(3).Value = title_m
        DataGridView1.Rows(currentIndex).Cells(4).Value = level_m
        DataGridView1.Rows(currentIndex).Cells(5).Value = department_m
        DataGridView1.Rows(moveIndex).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(moveIndex).Cells(0)
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    Public Sub MoveDown() Implements IUserControl.MoveDown
        ' Stops at the last visible row, so the swap never indexes past the end.
        If selectedIndex = DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible) Then
            Return
        End If
        MoveRow(selectedIndex, selectedIndex + 1)
    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp
        If selectedIndex = 0 Then
            Return
        End If
        MoveRow(selectedIndex, selectedIndex - 1)
    End Sub

    Private Sub InsertToWord()
        Dim aTable As Word.Table
        ' Clears the data rows of the first table before range.Delete and CopyAndPaste run.
        aTable = range.Tables(1)
        For row = tableRowStart To aTable.Rows.Count - 1 Step 1 '行
            For col = 1 To aTable.Columns.Count Step 1  '列
                aTable.Rows(row).Cells(col).Range.Text = ""
            Next
        Next

        Dim totalTable As Integer

        ' Index of the last table needed. For 27 rows, 26 \ 13 = 2, so tables 1 to 3 are filled;
        ' for 13 rows or fewer it is 0 and one table is used. The range must contain totalTable +
        ' 1 tables after CopyAndPaste, or range.Tables(i + 1) fails.
        totalTable = (DataGridView1.RowCount - 1) \ tableMaxRowCount

        '删除表格内容
        range.Delete()

        '拷贝表格
        range.CopyAndPaste(totalTable)

        For i = 0 To totalTable
            insertFromWindowToWord(i, DataGridView1)
        Next
    End Sub

    ''' <summary>
    ''' Writes grid rows i * 13 onward into table i + 1, one per data row, until the grid runs out.
    ''' </summary>
    Private Sub insertFromWindowToWord(ByVal i As Integer, ByRef dv As DataGridView)
        Dim aTable As Word.Table
        aTable = range.Tables(i + 1)
        For row = tableRowStart To aTable.Rows.Count - 1 Step 1  '行
            ' This compares the 1-based position with the grid count. With 14 rows and i = 1, row
            ' 2 is position 14 and is written, while row 3 is position 15 and returns.
            If row - tableRowStart + 1 + i * tableMaxRowCount > dv.RowCount Then
                Return
            End If
            For col = 1 To aTable.Columns.Count Step 1  '列
                ' Word column col takes grid column col, so grid column 0 (the number) is never
                ' written to Word. The number is rebuilt from position on the next init.
                aTable.Cell(row, col).Range.Text = dv.Rows(row - tableRowStart + i * tableMaxRowCount).Cells(col).Value
            Next
        Next
    End Sub

    ''' <summary>
    ''' Returns True only if every row has a name and an award title and any given time parses as a
    ''' date. Level and department are not checked. The first failing row is selected, its message
    ''' shown and the matching text box focused.
    ''' </summary>
    Private Function Check() As Object
        Dim num As String
        Dim name As String
        Dim time As String
        Dim award As String

        For i = 0 To DataGridView1.Rows.Count - 1 Step 1
            num = DataGridView1.Rows(i).Cells(0).Value
            name = DataGridView1.Rows(i).Cells(1).Value
            award = DataGridView1.Rows(i).Cells(3).Value
            time = DataGridView1.Rows(i).Cells(2).Value
            If IsEmpty(name) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
                MsgBox("序号" & num & "的获奖名称不能为空", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtName.Focus()
                Return False
            End If
            ' Time is optional; it is checked only when present.
            If Not IsEmpty(time) Then
                If Not IsDate(time) Then
                    DataGridView1.Rows(i).Selected = True
                    DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
                    MsgBox("序号" & num & "的获奖时间 格式不正确 如：2014-01-01", MsgBoxStyle.OkOnly, "提示")
                    DataGridView1_CellClick(Nothing, Nothing)
                    txtTime.Focus()
                    Return False
                End If

            End If
            If IsEmpty(award) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
                MsgBox("序号" & num & "的奖项名称不能为空", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtAward.Focus()
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub SetEnable(ByVal enable As Boolean)
        txtName.Enabled = enable
        txtTime.Enabled = enable
        txtAward.Enabled = enable
        txtLevel.Enabled = enable
        txtDepartment.Enabled = enable

    End Sub

    ''' <summary>
    ''' Also called directly with Nothing arguments as a refresh. If no row is current, it selects
    ''' row 0 first, so CurrentRow is set before its index is read.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.Rows.Count > 0 Then
            If DataGridView1.CurrentRow Is Nothing Then
                DataGridView1.Rows(0).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If
            ' selectedIndex is updated before the text boxes are set, because setting them raises
            ' TextChanged, which writes back into Rows(selectedIndex).
            selectedIndex = DataGridView1.CurrentRow.Index

            txtName.Text = DataGridView1.Rows(selectedIndex).Cells(1).Value
            txtTime.Text = DataGridView1.Rows(selectedIndex).Cells(2).Value
            txtAward.Text = DataGridView1.Rows(selectedIndex).Cells(3).Value
            txtLevel.Text = DataGridView1.Rows(selectedIndex).Cells(4).Value
            txtDepartment.Text = DataGridView1.Rows(selectedIndex).Cells(5).Value

        Else
            ' With no rows, clearing the text boxes writes nothing back, because every TextChanged
            ' handler returns early on an empty grid.
            selectedIndex = 0
            txtName.Text = ""
            txtTime.Text = ""
            txtAward.Text = ""
            txtLevel.Text = ""
            txtDepartment.Text = ""

        End If
    End Sub

    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        ' The count from the last load, not the current grid count.
        Return initRowsCount
    End Function

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress

        CheckInputMaxBytes(sender, e)

    End Sub

    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Dim textBox As TextBox = CType(sender, TextBox)
        ' bSubstring trims the text to the box's MaxLength before it is copied into the grid.
        textBox.Text = bSubstring(textBox.Text, textBox.MaxLength)

        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim name As String = txtName.Text
        DataGridView1.Rows(selectedIndex).Cells(1).Value = name
    End Sub

    Private Sub txtTime_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtTime.KeyPress
        'disallow users for press enter
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTime.TextChanged

        ' Unlike the other fields, the time is not trimmed with bSubstring.
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim name As String = txtTime.Text
        DataGridView1.Rows(selectedIndex).Cells(2).Value = name
    End Sub

    Private Sub txtAward_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAward.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtAward_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAward.TextChanged
        Dim textBox As TextBox = CType(sender, TextBox)
        textBox.Text = bSubstring(textBox.Text, textBox.MaxLength)

        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim name As String = txtAward.Text
        DataGridView1.Rows(selectedIndex).Cells(3).Value = name
    End Sub

    Private Sub txtLevel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLevel.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtLevel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLevel.TextChanged
        Dim textBox As TextBox = CType(sender, TextBox)
        textBox.Text = bSubstring(textBox.Text, textBox.MaxLength)

        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim name As String = txtLevel.Text
        DataGridView1.Rows(selectedIndex).Cells(4).Value = name
    End Sub

    Private Sub txtDepartment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDepartment.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtDepartment_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDepartment.TextChanged
        Dim textBox As TextBox = CType(sender, TextBox)
        textBox.Text = bSubstring(textBox.Text, textBox.MaxLength)

        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim name As String = txtDepartment.Text
        DataGridView1.Rows(selectedIndex).Cells(5).Value = name
    End Sub

    Private Sub txtName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.Click
        ' Clicking a text box only shows its fill-in hint in the shared g_lblHint label; the other
        ' Click handlers do the same with their own text.
        g_lblHint.Text = "参看推荐书填写说明。"
    End Sub

    Private Sub txtTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTime.Click
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtAward_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAward.Click
        g_lblHint.Text = "参看推荐书填写说明。"
    End Sub

    Private Sub txtLevel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLevel.Click
        g_lblHint.Text = "不超过10个字符。"
    End Sub

    Private Sub txtDepartment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDepartment.Click
        g_lblHint.Text = "不超过20个字"
    End Sub
End Class

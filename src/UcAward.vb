''' <summary>
''' Edits a list of award records in a grid, backed by the SQLite table ts_award_info and copied
''' into a Word table found from a bookmark. The constructor loads the rows through init and starts
''' with the editing panel disabled; Edit enables it. DataGridView1_CellClick fills the text boxes
''' from the current row, and each TextChanged handler writes its box back into the row at
''' selectedIndex, so that field links the boxes to the grid. Save runs Check, then InsertToWord
''' replaces every database row and rewrites the Word rows in one transaction, then Cancel reloads
''' the grid from the database.
''' </summary>
Public Class UcAward
    Implements IUserControl

#Region "∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨           成员变量           ∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨"
    ''' <summary>
    ''' Set only by init, so GetRowsCount reports the count from the last load, not rows added or
    ''' deleted since.
    ''' </summary>
    Private initRowsCount As Integer    '初始化时，表格里的行数量
    ''' <summary>
    ''' Row that the TextChanged handlers write into; set by DataGridView1_CellClick and Add, and
    ''' reset to 0 by init.
    ''' </summary>
    Private selectedIndex As Integer    '当前选择的行的索引
    ''' <summary>
    ''' Add increments this and shows it in column 0, so after loading 3 rows the next added row
    ''' gets 4; Del does not lower it.
    ''' </summary>
    Private maxRowIndex As Integer      '最大行索引
    ''' <summary>
    ''' Holds the column 0 value of the row last shown by DataGridView1_CellClick.
    ''' </summary>
    Private serialNo As Integer         '序号
    ''' <summary>
    ''' Check rejects a grid with more rows than this, and InsertToWord clears Word rows up to this
    ''' value plus one.
    ''' </summary>
    Private tableMaxRowCount As Integer = 10
    ''' <summary>
    ''' Word row index, counted from 1, that grid row 0 is written to.
    ''' </summary>
    Private tableRowStart As Integer = 2
    ''' <summary>
    ''' Resolved once in the bookmark constructor; the parameterless constructor leaves it Nothing.
    ''' </summary>
    Private table As Microsoft.Office.Interop.Word.Table '摘要的表格 
    Private range As BookMarksRange
    ''' <summary>
    ''' InsertToWord sets this to False on entry and to True only after the commit; Save reads it.
    ''' </summary>
    Private insertSucceeded As Boolean  'InsertToWord 是否全部完成
#End Region

    ''' <summary>
    ''' Builds the controls only: no rows are loaded and table stays Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨           接口函数           ∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨"
    ''' <summary>
    ''' The Word table is found first, the grid is loaded, and the panel is disabled so nothing can
    ''' be changed until Edit is clicked.
    ''' </summary>
    Public Sub New(ByVal bookMarkStart As String)
        InitializeComponent()
        table = New BookMarksRange(bookMarkStart, Nothing).Table()
        init()
        Me.Dock = DockStyle.Fill
        SetEnable(False)
    End Sub
    ''' <summary>
    ''' Turns every editing control in TableLayoutPanel2 on or off together.
    ''' </summary>
    Private Sub SetEnable(ByVal enable As Boolean)
        SetCtrlEnabled(TableLayoutPanel2, enable)
    End Sub


    ''' <summary>
    ''' 添加按钮点击
    ''' </summary>
    ''' <remarks></remarks>
    Public Function Add() As Boolean Implements IUserControl.Add
        ' Rows.Add appends, so the last visible row is the new one; it gets the next serial number
        ' and an empty project name.
        maxRowIndex = maxRowIndex + 1
        DataGridView1.Rows.Add(maxRowIndex, "")
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)
        selectedIndex = DataGridView1.CurrentRow.Index
        ' The handler ignores its arguments; calling it with Nothing reloads the text boxes from
        ' the current row, here emptying them for the new row.
        DataGridView1_CellClick(Nothing, Nothing)
        Return True
    End Function

    '取消按钮点击
    Public Sub Cancel() Implements IUserControl.Cancel
        ' Reloading through init drops every unsaved change in the grid; the extra refresh clears
        ' the boxes when init left the grid empty.
        SetEnable(False)
        init()
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub
    '删除按钮点击
    Public Sub Del() Implements IUserControl.Del
        ' Serial numbers of the remaining rows stay as they are; the refresh shows whichever row
        ' becomes current after the removal.
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub
    '编辑按钮点击
    Public Sub Edit() Implements IUserControl.Edit
        ' The value returned by EditClick replaces the state entry for the current index; on an
        ' empty grid a row is added at once and the AddClick state is recorded.
        SetEnable(True)
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()
        If DataGridView1.Rows.Count = 0 Then
            _UCTables(_CurrentUCIndex).Add()
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).AddClick()
        End If
    End Sub

    ''' <summary>
    ''' 获取表格里的行数量
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        ' Example: load 3 rows, add 2, and this still returns 3 until Save or Cancel reloads.
        Return initRowsCount
    End Function

    ''' <summary>
    ''' 下移
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub MoveDown() Implements IUserControl.MoveDown
        ' Moves the record by swapping every cell value, serial number included, with the next
        ' row, then makes the next row current so the selection follows the record.
        Dim selectedRowIndex = DataGridView1.CurrentCell.RowIndex
        If selectedRowIndex = DataGridView1.RowCount - 1 Then
            '已经是最后一行了。
            Return
        End If
        Dim val As String
        ' Example: current row 0 holding serial 1 and next row holding serial 2; after the loop
        ' row 0 shows serial 2 and row 1 shows serial 1.
        For i = 0 To DataGridView1.ColumnCount - 1
            val = DataGridView1.CurrentRow.Cells(i).Value
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(selectedRowIndex + 1).Cells(i).Value
            DataGridView1.Rows(selectedRowIndex + 1).Cells(i).Value = val
        Next
        DataGridView1.Rows(selectedRowIndex + 1).Selected = True
        ' Setting CurrentCell is what moves the current row; the handler then shows the moved
        ' record in the boxes.
        DataGridView1.CurrentCell = DataGridView1.Rows(selectedRowIndex + 1).Cells(0)
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 上移
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub MoveUp() Implements IUserControl.MoveUp
        ' Mirror of MoveDown: swaps every cell with the previous row and makes that row current.
        Dim selectedRowIndex = DataGridView1.CurrentCell.RowIndex
        If selectedRowIndex = 0 Then    '已经是第一行了
            Return
        End If
        Dim val As String
        For i = 0 To DataGridView1.ColumnCount - 1
            val = DataGridView1.CurrentRow.Cells(i).Value
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(selectedRowIndex - 1).Cells(i).Value
            DataGridView1.Rows(selectedRowIndex - 1).Cells(i).Value = val
        Next
        ' Selection and current cell must both move, or the boxes would keep showing the row that
        ' now holds the other record.
        DataGridView1.Rows(selectedRowIndex - 1).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(selectedRowIndex - 1).Cells(0)
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    '保存按钮点击
    Public Function Save() As Boolean Implements IUserControl.Save
        ' Save returns True when Check passes and InsertToWord completes. InsertToWord reports its
        ' own errors by message box.
        If Check() = False Then
            Return False
        End If
        InsertToWord()
        If Not insertSucceeded Then
            Return False
        End If
        ' Reloading brings back the ids 1..n that InsertToWord stored and disables the panel
        ' again.
        Cancel()
        Return True
    End Function
#End Region

#Region "∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨           控件事件           ∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨"


    ''' <summary>
    ''' 名称表格，单元格点击事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.Rows.Count > 0 Then
            ' After init or a removal there may be no current row; row 0 is then chosen so the
            ' boxes always show a real row.
            If DataGridView1.CurrentRow Is Nothing Then
                DataGridView1.Rows(0).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If
            ' selectedIndex is set before the boxes are filled because each Text assignment fires
            ' a TextChanged handler that writes into Rows(selectedIndex).
            selectedIndex = DataGridView1.CurrentRow.Index
            serialNo = DataGridView1.Rows(selectedIndex).Cells(0).Value    '序号
            Me.txtAwardProject.Text = DataGridView1.Rows(selectedIndex).Cells(1).Value '项目名称
            Me.txtAwardTime.Text = DataGridView1.Rows(selectedIndex).Cells(2).Value '获奖时间
            Me.txtAwardName.Text = DataGridView1.Rows(selectedIndex).Cells(3).Value '奖项名称
            Me.txtAwardLevel.Text = DataGridView1.Rows(selectedIndex).Cells(4).Value '等级
            Me.txtDepartment.Text = DataGridView1.Rows(selectedIndex).Cells(5).Value '部门
            Me.txtRanking.Text = DataGridView1.Rows(selectedIndex).Cells(6).Value '排序
        Else
            ' With no rows the TextChanged handlers return early, so clearing the boxes writes
            ' nothing back.
            Me.txtAwardProject.Text = ""
            Me.txtAwardTime.Text = ""
            Me.txtAwardName.Text = ""
            Me.txtAwardLevel.Text = ""
            Me.txtDepartment.Text = ""
            Me.txtRanking.Text = ""
        End If
    End Sub
#End Region

#Region "∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨           私有函数           ∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨"

    Private Function Check() As Boolean
        Dim index As String
        Dim ranking As String
        Dim department As String
        Dim awardLevel As String
        Dim awardName As String
        Dim awardTime As String
        Dim awardProject As String
        '-------------------------------------------------------------------------------------
        If DataGridView1.Rows.Count > tableMaxRowCount Then
            MsgBox("最多只能填写" & tableMaxRowCount & "条。", , "提示")
            Return False
        End If
        ' Rows are checked in grid order and fields in the order time, project, name, level,
        ' department, ranking; the first failure stops the check.
        For i = 0 To DataGridView1.Rows.Count - 1
            index = DataGridView1.Rows(i).Cells(0).Value
            awardProject = DataGridView1.Rows(i).Cells(1).Value
            awardTime = DataGridView1.Rows(i).Cells(2).Value
            awardName = DataGridView1.Rows(i).Cells(3).Value
            awardLevel = DataGridView1.Rows(i).Cells(4).Value
            department = DataGridView1.Rows(i).Cells(5).Value
            ranking = DataGridView1.Rows(i).Cells(6).Value
            '-------------------------------------------------------------------------------------
            If IsEmpty(awardTime) Then
                ' Making the failing row current and refreshing puts its values in the boxes, and
                ' the focus lands on the box for the bad field.
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(2)
                MsgBox("序号" & index & "的获奖时间不能为空 如：2015-01-01", , "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                Me.txtAwardTime.Focus()
                Return False
            ElseIf Not IsDate(awardTime) Then
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(2)
                MsgBox("序号" & index & "的获奖时间 格式不正确 如：2015-01-01", , "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                Me.txtAwardTime.Focus()
                Return False
                '-------------------------------------------------------------------------------------
            ElseIf IsEmpty(awardProject) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(1)
                MsgBox("序号" & index & "的获奖项目名称不能为空。", , "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                Me.txtAwardProject.Focus()
                Return False
                '-------------------------------------------------------------------------------------
            ElseIf IsEmpty(awardName) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(3)
                MsgBox("序号" & index & "的奖项名称不能为空", , "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                Me.txtAwardName.Focus()
                Return False
                '-------------------------------------------------------------------------------------
            ElseIf IsEmpty(awardLevel) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(4)
                MsgBox("序号" & index & "的等级不能为空", , "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                Me.txtAwardLevel.Focus()
                Return False
                '-------------------------------------------------------------------------------------
            ElseIf IsEmpty(department) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(5)
                MsgBox("序号" & index & "的授奖部门不能为空", , "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                Me.txtDepartment.Focus()
                Return False
                '-------------------------------------------------------------------------------------
            ElseIf IsEmpty(ranking) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(6)
                MsgBox("序号" & index & "的其中排序不能为空", , "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                Me.txtRanking.Focus()
                Return False
            End If
        Next
        Return True
    End Function
  
    Private Sub init()
        ' If the connection cannot be opened the method returns with an empty grid, and
        ' initRowsCount and maxRowIndex keep their earlier values.
        DataGridView1.Rows.Clear()
        selectedIndex = 0
        Try
            If Not doOpenConn() Then
                Return
            End If
            Dim reader As System.Data.SQLite.SQLiteDataReader
            ' Column order in the query matches grid columns 0 to 6, which every other method
            ' indexes by number.
            Dim sqlStr = "SELECT id,award_project, award_time, award_name, award_level, award_department, award_ranking FROM 'ts_award_info'"
            Dim command = New System.Data.SQLite.SQLiteCommand(sqlStr, GetConn)
            reader = command.ExecuteReader()
            Dim id As String
            Dim awardName As String
            Dim awardTime As String
            Dim awardProject As String
            Dim awardLevel As String
            Dim department As String
            Dim ranking As String
            Do While reader.Read()
                ' ToString turns a database null into an empty string, so Check later treats a
                ' null field like an empty one.
                id = reader.Item("id").ToString()
                awardProject = reader.Item("award_project").ToString()
                awardTime = reader.Item("award_time").ToString()
                awardName = reader.Item("award_name").ToString()
                awardLevel = reader.Item("award_level").ToString()
                department = reader.Item("award_department").ToString()
                ranking = reader.Item("award_ranking").ToString()
                DataGridView1.Rows.Add(id, awardProject, awardTime, awardName, awardLevel, department, ranking)
            Loop
            reader.Close()
            DataGridView1_CellClick(Nothing, Nothing)
            initRowsCount = DataGridView1.Rows.Count
            ' Numbering for Add continues after the row count, which matches the ids 1..n that
            ' InsertToWord stores.
            maxRowIndex = DataGridView1.Rows.Count
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Finally also runs after the early Return, so the connection is closed on every path.
            CloseConn()
        End Try
    End Sub


    ''' <summary>
    ''' The database rows are deleted first, before anything new is written. If an exception comes
    ''' partway through, the database changes are rolled back, a message box is shown, and the Word
    ''' table can be left holding only some of the rows.
    ''' </summary>
    Private Sub InsertToWord()
        Dim trans As System.Data.IDbTransaction = Nothing
        ' If the connection does not open nothing is changed and no message is shown; Save simply
        ' returns False.
        insertSucceeded = False
        Try
            If doOpenConn() Then
                ' The delete and every insert share this transaction; the Word edits are outside
                ' it and are not undone by a rollback.
                trans = GetConn.BeginTransaction()
                '先清空数据库。
                Dim strSQL As String = "delete from ts_award_info"
                Dim delCmd As New System.Data.SQLite.SQLiteCommand(strSQL, GetConn)
                delCmd.ExecuteNonQuery()

                '清空表格的行。
                For index = Me.tableRowStart To Me.tableMaxRowCount + 1
                    For index2 = 1 To table.Rows.Item(index).Cells.Count
                        table.Rows.Item(index).Cells.Item(index2).Range.Text = ""
                    Next
                Next

                '再新增。
                strSQL = "insert into ts_award_info(id, award_project, award_time, award_name, award_level, award_department, award_ranking) VALUES (@id, @award_project, @award_time, @award_name, @award_level, @award_department, @award_ranking)"
                Dim iCount As Integer = DataGridView1.Rows.Count
                Dim insertCmd As New System.Data.SQLite.SQLiteCommand(strSQL, GetConn)
                Dim awardProject As String
                Dim awardTime As String
                Dim awardName As String
                Dim awardLevel As String
                Dim department As String
                Dim ranking As String
                ' Grid row index maps to Word row tableRowStart + index. Grid row 0 goes to Word
                ' row 2, and grid row 9 goes to Word row 11. Check stops a grid of more than ten
                ' rows before this runs.
                For index = 0 To iCount - 1
                    awardProject = DataGridView1.Rows(index).Cells(1).Value
                    awardTime = DataGridView1.Rows(index).Cells(2).Value
                    awardName = DataGridView1.Rows(index).Cells(3).Value
                    awardLevel = DataGridView1.Rows(index).Cells(4).Value
                    department = DataGridView1.Rows(index).Cells(5).Value
                    ranking = DataGridView1.Rows(index).Cells(6).Value
                    ' Ids are stored by grid position, not from column 0: grid rows showing
                    ' serials 3 and 1 are saved as ids 1 and 2.
                    insertCmd.Parameters.Add(New System.Data.SQLite.SQLiteParameter("@id", index + 1))
                    insertCmd.Parameters.Add(New System.Data.SQLite.SQLiteParameter("@award_project", awardProject))
                    insertCmd.Parameters.Add(New System.Data.SQLite.SQLiteParameter("@award_time", awardTime))
                    insertCmd.Parameters.Add(New System.Data.SQLite.SQLiteParameter("@award_name", awardName))
                    insertCmd.Parameters.Add(New System.Data.SQLite.SQLiteParameter("@award_level", awardLevel))
                    insertCmd.Parameters.Add(New System.Data.SQLite.SQLiteParameter("@award_department", department))
                    insertCmd.Parameters.Add(New System.Data.SQLite.SQLiteParameter("@award_ranking", ranking))
                    insertCmd.ExecuteNonQuery()

                    '插入到word
                    table.Cell(Me.tableRowStart + index, 1).Range.Text = (index + 1)
                    table.Cell(Me.tableRowStart + index, 2).Range.Text = awardProject
                    table.Cell(Me.tableRowStart + index, 3).Range.Text = awardTime
                    table.Cell(Me.tableRowStart + index, 4).Range.Text = awardName
                    table.Cell(Me.tableRowStart + index, 5).Range.Text = awardLevel
                    table.Cell(Me.tableRowStart + index, 6).Range.Text = department
                    table.Cell(Me.tableRowStart + index, 7).Range.Text = ranking
                Next
                ' The success flag is set only after the commit, so any failure above leaves it
                ' False for Save.
                trans.Commit()
                insertSucceeded = True
            End If
        Catch ex As Exception
            ' trans is still Nothing when the failure came before BeginTransaction, and then there
            ' is nothing to roll back.
            If trans IsNot Nothing Then
                trans.Rollback()
            End If
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on failure, so the connection never stays open after a save.
            CloseConn()
        End Try
    End Sub

#End Region

#Region "∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨           不需要修改的函数           ∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨∨"

    ''' <summary>
    ''' Copies the box into column 1 of the selected row; the guard skips the write when the grid
    ''' has no row to receive it.
    ''' </summary>
    Private Sub txtAwardProject_TextChanged(sender As Object, e As EventArgs) Handles txtAwardProject.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txtBox = DirectCast(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(1).Value = txtBox.Text
    End Sub


    ''' <summary>
    ''' Copies the date text into column 2 as typed; Check validates it only at save time.
    ''' </summary>
    Private Sub txtAwardTime_TextChanged(sender As Object, e As EventArgs) Handles txtAwardTime.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txtBox = DirectCast(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(2).Value = txtBox.Text
    End Sub

    ''' <summary>
    ''' Copies the box into column 3 of the row at selectedIndex.
    ''' </summary>
    Private Sub txtAwardName_TextChanged(sender As Object, e As EventArgs) Handles txtAwardName.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txtBox = DirectCast(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(3).Value = txtBox.Text
    End Sub

    ''' <summary>
    ''' Copies the box into column 4 of the row at selectedIndex.
    ''' </summary>
    Private Sub txtAwardLevel_TextChanged(sender As Object, e As EventArgs) Handles txtAwardLevel.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txtBox = DirectCast(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(4).Value = txtBox.Text
    End Sub

    ''' <summary>
    ''' Copies the box into column 5, the department column checked by Check.
    ''' </summary>
    Private Sub txtDepartment_TextChanged(sender As Object, e As EventArgs) Handles txtDepartment.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txtBox = DirectCast(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(5).Value = txtBox.Text
    End Sub

    ''' <summary>
    ''' Copies the box into column 6, the last column written to Word column 7.
    ''' </summary>
    Private Sub txtRanking_TextChanged(sender As Object, e As EventArgs) Handles txtRanking.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txtBox = DirectCast(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(6).Value = txtBox.Text
    End Sub

    ''' <summary>
    ''' Calls SetSelectedCtrl with no control and False, then puts this field's input hint into the
    ''' shared label g_lblHint.
    ''' </summary>
    Private Sub txtAwardProject_GotFocus(sender As Object, e As EventArgs) Handles txtAwardProject.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "获奖项目名称，必填。"
    End Sub

    Private Sub txtAwardTime_GotFocus(sender As Object, e As EventArgs) Handles txtAwardTime.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The date hint uses the same year-month-day form that Check's error messages give as an
        ' example.
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtAwardName_GotFocus(sender As Object, e As EventArgs) Handles txtAwardName.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "奖项名称。"
    End Sub

    ''' <summary>
    ''' Same pattern as the other GotFocus handlers, with the hint for the level field.
    ''' </summary>
    Private Sub txtAwardLevel_GotFocus(sender As Object, e As EventArgs) Handles txtAwardLevel.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "等级。"
    End Sub

    Private Sub txtDepartment_GotFocus(sender As Object, e As EventArgs) Handles txtDepartment.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "授奖部门。"
    End Sub

    ''' <summary>
    ''' Same pattern, with the hint for the ranking field, the last field Check tests.
    ''' </summary>
    Private Sub txtRanking_GotFocus(sender As Object, e As EventArgs) Handles txtRanking.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "其中排序。"
    End Sub
#End Region


End Class

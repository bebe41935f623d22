' Edits the list of teaching-result awards for the current document type. Rows are stored in the
' SQLite table tt_teach_results and mirrored into a Word table. init loads the rows matching
' g_docType into DataGridView1, and DataGridView1_CellClick copies the current row into the five
' text boxes. Each box's TextChanged handler writes edits back into the row at selectedIndex. Add,
' Del, MoveUp and MoveDown change the grid, then call the click handler to re-sync the boxes. Save
' runs Check, then InsertToWord, which replaces the stored rows and the Word cells; only if that
' succeeds does Cancel reload the grid and lock editing.
Imports Microsoft.Office.Interop
Imports System.Data.SQLite

''' <summary>
''' 教学成果获奖情况
''' </summary>
Public Class UcTeachResults
    Implements IUserControl
    ''' <summary>
    ''' Set only at the end of a successful init, so GetRowsCount reports the loaded count, not rows
    ''' added or deleted since.
    ''' </summary>
    Private initRowsCount As Integer ' 初始化时，datagridview的行数
    ''' <summary>
    ''' Grid row that every TextChanged handler writes into, so it must follow the current row
    ''' whenever that changes.
    ''' </summary>
    Private selectedIndex As Integer
    ''' <summary>
    ''' Serial for the next added row: init sets it to the loaded count and Add increments first, so
    ''' 3 loaded rows give a new row serial 4; Del never lowers it.
    ''' </summary>
    Private maxRowIndex As Integer

    Private serialNo As Integer '序号
    ''' <summary>
    ''' Together with the next two fields this defines the Word block InsertToWord clears: rows 20
    ''' to 24, columns 1 to 5.
    ''' </summary>
    Private tableMaxRowCount As Integer = 5  ' 表格的行数
    Private tableMaxColCount As Integer = 5  ' 表格的列数
    Private tableRowStart As Integer = 20  ' 表格插入点的行
    ''' <summary>
    ''' Resolved from the bookmark in the constructor and written only by InsertToWord.
    ''' </summary>
    Private table As Word.Table
    Private range As BookMarksRange
    ''' <summary>
    ''' InsertToWord sets this false on entry and true only after the commit; Save checks it to
    ''' decide whether to reload.
    ''' </summary>
    Private insertSucceeded As Boolean ' 最近一次写入是否成功

    Public Sub New()
        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
    End Sub

    ''' <summary>
    ''' Locates the Word table from the bookmark, loads stored rows, fills the parent and starts
    ''' read-only.
    ''' </summary>
    Public Sub New(ByVal bookMarkStart As String)
        '   ”生成评审表单“时调用
        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        '——————————————————————————————————
        ' 附加代码
        table = (New BookMarksRange(bookMarkStart, Nothing)).Table()

        ' Data is loaded before SetEnable(False), so the boxes show stored values while locked.
        init()

        Me.Dock = DockStyle.Fill

        SetEnable(False)
    End Sub

    ''' <summary>
    ''' 设置控制项的可用或不可用
    ''' </summary>
    Private Sub SetEnable(ByVal enable As Boolean)
        SetCtrlEnabled(TableLayoutPanel2, enable)
    End Sub

    ''' <summary>
    ''' 添加获奖记录
    ''' </summary>
    Public Function Add() As Boolean Implements IUserControl.Add
        ' Serial and an empty name are added; the remaining cells stay empty until the boxes are
        ' edited.
        maxRowIndex += 1
        DataGridView1.Rows.Add(maxRowIndex, "")

        ' The new row becomes current, so text-box edits go into it rather than into the
        ' previously selected row.
        DataGridView1.CurrentCell =
            DataGridView1.Rows(DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)

        selectedIndex = DataGridView1.CurrentRow.Index

        ' The handler ignores sender and e, so passing Nothing just reloads the boxes from the
        ' current row.
        DataGridView1_CellClick(Nothing, Nothing)

        Return True
    End Function

    ''' <summary>
    ''' Discards unsaved grid changes by reloading from the database after locking the controls.
    ''' </summary>
    Public Sub Cancel() Implements IUserControl.Cancel
        SetEnable(False)
        init()
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    Public Sub Del() Implements IUserControl.Del
        ' Remaining rows keep their old serials; Save renumbers ids as 1..n in grid order, and the
        ' reload then shows that order.
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    Public Sub Edit() Implements IUserControl.Edit
        SetEnable(True)

        ' Records the edit click in the shared state table entry for the current control index.
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()

        ' 若不存在数据，则添加一行
        If DataGridView1.Rows.Count = 0 Then
            ' An empty grid gets one blank row through the control registered at _CurrentUCIndex,
            ' and the state advances as if Add had been clicked.
            _UCTables(_CurrentUCIndex).Add()
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).AddClick()
        End If
    End Sub

    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        Return initRowsCount
    End Function

    ''' <summary>
    ''' 向下移动一行
    ''' </summary>
    Public Sub MoveDown() Implements IUserControl.MoveDown
        ' Swaps cell values rather than row objects, serial column included, so moving serial 2
        ' down leaves serial 2 at index 2 with serial 3 above it.
        Dim row As Integer = DataGridView1.CurrentCell.RowIndex
        '  最后一行不能下移
        If (row = DataGridView1.RowCount - 1) Then Exit Sub
        Dim value As String

        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            value = DataGridView1.CurrentRow.Cells(i).Value
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(row + 1).Cells(i).Value
            DataGridView1.Rows(row + 1).Cells(i).Value = value
        Next i
        DataGridView1.Rows(row + 1).Selected = True
        ' Moving the current cell keeps the moved record selected and updates CurrentRow before
        ' the boxes are re-synced.
        DataGridView1.CurrentCell = DataGridView1.Rows(row + 1).Cells(0)

        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 向上移动一行
    ''' </summary>
    Public Sub MoveUp() Implements IUserControl.MoveUp
        Dim row As Integer = DataGridView1.CurrentCell.RowIndex
        '  第一行不能上移
        If row = 0 Then Exit Sub
        Dim value As String

        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            value = DataGridView1.CurrentRow.Cells(i).Value
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(row - 1).Cells(i).Value
            DataGridView1.Rows(row - 1).Cells(i).Value = value
        Next i
        DataGridView1.Rows(row - 1).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(row - 1).Cells(0)

        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' On any failure the method returns False before Cancel runs, so unsaved grid edits survive.
    ''' </summary>
    Public Function Save() As Boolean Implements IUserControl.Save
        If Check() Then
            InsertToWord()
            ' InsertToWord reports its own errors; on failure the grid keeps the unsaved edits.
            If Not insertSucceeded Then Return False
            ' Reloading after the write disables editing and shows the stored ids 1..n.
            Cancel()
            Return True
        Else
            Return False
        End If
    End Function

#Region "本控件内部调用"

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Called directly with Nothing arguments from many methods, so neither argument may be
        ' used here.
        If DataGridView1.Rows.Count > 0 Then
            ' After a reload there may be no current row; the first row is then chosen.
            If DataGridView1.CurrentRow Is Nothing Then
                DataGridView1.Rows(0).Selected = True '选中第一行
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0) ' 选中第一个单元格
            End If
            ' selectedIndex must change before the boxes are set. Setting Text raises TextChanged,
            ' which would otherwise copy this row's values into the previously selected row.
            selectedIndex = DataGridView1.CurrentRow.Index
            serialNo = CType(DataGridView1.Rows(selectedIndex).Cells(0).Value, Integer)

            txtTeachResultName.Text = CType(DataGridView1.Rows(selectedIndex).Cells(1).Value, String)
            txtAwardDate.Text = CType(DataGridView1.Rows(selectedIndex).Cells(2).Value, String)
            txtAwardLevel.Text = CType(DataGridView1.Rows(selectedIndex).Cells(3).Value, String)
            txtAwardName.Text = CType(DataGridView1.Rows(selectedIndex).Cells(4).Value, String)
            txtAwardUnit.Text = CType(DataGridView1.Rows(selectedIndex).Cells(5).Value, String)
        Else
            ' With an empty grid the TextChanged handlers exit at once, so clearing the boxes
            ' writes nothing back.
            txtTeachResultName.Text = ""
            txtAwardDate.Text = ""
            txtAwardLevel.Text = ""
            txtAwardName.Text = ""
            txtAwardUnit.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Stops at the first bad row: a name is required, and a date is optional but must pass IsDate,
    ''' so 2015-01-01 passes and 2015-13-01 fails.
    ''' </summary>
    Private Function Check() As Boolean
        Dim sNo As String
        Dim sTeachResults As String
        Dim sAwardDate As String
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            sNo = CType(DataGridView1.Rows(i).Cells(0).Value, String)
            sTeachResults = CType(DataGridView1.Rows(i).Cells(1).Value, String)
            sAwardDate = CType(DataGridView1.Rows(i).Cells(2).Value, String)
            If IsEmpty(sTeachResults) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(1)
                MsgBox("序号" & sNo & "的获奖教学成果名称 不能为空", MsgBoxStyle.OkOnly, "提示")
                ' Re-syncs the boxes to the failing row so the user sees the value being rejected.
                DataGridView1_CellClick(Nothing, Nothing)

                Return False
            End If

            If Not IsEmpty(sAwardDate) AndAlso Not IsDate(sAwardDate) Then '// 若时间非空，则验证时间格式
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(2)
                MsgBox("序号" & sNo & "的获奖时间 格式不正确 如2015-01-01。", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                ' Focus goes to the date box after the re-sync, so the bad value is ready to edit.
                txtAwardDate.Focus()
                Return False
            End If
        Next

        Return True
    End Function

    Private Sub init()
        ' Clearing first keeps repeated calls, such as from Cancel, from duplicating rows.
        DataGridView1.Rows.Clear()
        selectedIndex = 0

        Try
            If doOpenConn() Then
                Dim command0 As SQLiteCommand

                ' Only rows of the current document type are loaded, and each stored id becomes
                ' the serial cell.
                Dim sql0 = "SELECT * FROM 'tt_teach_results' WHERE type=@docType"

                command0 = New SQLiteCommand(sql0, GetConn())
                command0.Parameters.Add(New SQLiteParameter("@docType", g_docType))
                '执行查询，使用ExecuteReader方法
                Dim reader0 As SQLiteDataReader = command0.ExecuteReader()

                '循环读取数据
                While reader0.Read()
                    '显示读取到的数据（根据字段名称读取）
                    Dim id As String = reader0.Item("id").ToString
                    Dim sTeachResultName As String = reader0.Item("teach_results_name").ToString
                    Dim sAwardDate As String = reader0.Item("award_date").ToString()
                    Dim sAwardLevel As String = reader0.Item("award_level").ToString
                    Dim sAwardName As String = reader0.Item("award_name").ToString
                    Dim sAwardUnit As String = reader0.Item("award_unit").ToString()

                    DataGridView1.Rows.Add({id, sTeachResultName, sAwardDate, sAwardLevel, sAwardName, sAwardUnit})
                End While

                '关闭reader
                reader0.Close()

                DataGridView1_CellClick(Nothing, Nothing)

                ' These counters change only when the connection opens and the read finishes; on
                ' an exception they keep their earlier values.
                initRowsCount = DataGridView1.Rows.Count
                maxRowIndex = DataGridView1.Rows.Count
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed whether the read succeeded or not.
            CloseConn()
        End Try
    End Sub

    ''' <summary>
    ''' The grid is taken as the complete set: stored rows for this type are deleted and reinserted,
    ''' and the Word block is rewritten.
    ''' </summary>
    Private Sub InsertToWord()
        '插入word
        insertSucceeded = False
        Dim tran As SQLiteTransaction = Nothing
        Try
            If doOpenConn() Then
                ' A single transaction covers the delete and all inserts, so a failure part-way
                ' rolls back to the previous rows.
                tran = DBHelper.GetConn().BeginTransaction()
                'S1. 先删除数据库里的原数据
                Dim sql1 = "DELETE FROM tt_teach_results WHERE type=@docType"
                Dim command1 As SQLiteCommand
                Dim pa As New SQLiteParameter("@docType", g_docType)
                command1 = New SQLiteCommand(sql1, DBHelper.GetConn(), tran)
                command1.Parameters.Add(pa)
                command1.ExecuteNonQuery()

                ' Clearing the block first keeps text from deleted grid rows from lingering in the
                ' document.
                For r As Integer = tableRowStart To tableRowStart + tableMaxRowCount - 1
                    For c As Integer = 1 To tableMaxColCount
                        table.Cell(r, c).Range.Text = ""
                    Next
                Next

                '  添加到数据库
                Dim sql = "insert into tt_teach_results(id, teach_results_name, award_date, award_level, award_name, award_unit, type) VALUES (@id, @teach_results_name, @award_date, @award_level, @award_name, @award_unit, @type)"


                Dim dgv As DataGridView = DataGridView1
                Dim rowCount As Integer = dgv.Rows.Count

                ' One command object is reused for every row's insert.
                Dim rcmd = New SQLiteCommand(sql, DBHelper.GetConn(), tran)

                For ir = 0 To rowCount - 1
                    Dim teachResultsName As String = DataGridView1.Rows(ir).Cells(1).Value
                    Dim awardDate As String = DataGridView1.Rows(ir).Cells(2).Value
                    Dim awardLevel As String = DataGridView1.Rows(ir).Cells(3).Value
                    Dim awardName As String = DataGridView1.Rows(ir).Cells(4).Value
                    Dim awardUnit As String = DataGridView1.Rows(ir).Cells(5).Value

                    ' Ids are renumbered from grid position, so three rows get ids 1, 2 and 3
                    ' whatever their serials, and moved order becomes stored order.
                    rcmd.Parameters.Add(New SQLiteParameter("@id", ir + 1))
                    rcmd.Parameters.Add(New SQLiteParameter("@teach_results_name", teachResultsName))
                    rcmd.Parameters.Add(New SQLiteParameter("@award_date", awardDate))
                    rcmd.Parameters.Add(New SQLiteParameter("@award_level", awardLevel))
                    rcmd.Parameters.Add(New SQLiteParameter("@award_name", awardName))
                    rcmd.Parameters.Add(New SQLiteParameter("@award_unit", awardUnit))
                    rcmd.Parameters.Add(New SQLiteParameter("@type", g_docType))
                    rcmd.ExecuteNonQuery()

                    ' Grid row ir maps to Word row 20 + ir, so the third grid row lands in row 22.
                    table.Cell(tableRowStart + ir, 1).Range.Text = teachResultsName
                    table.Cell(tableRowStart + ir, 2).Range.Text = awardDate
                    table.Cell(tableRowStart + ir, 3).Range.Text = awardLevel
                    table.Cell(tableRowStart + ir, 4).Range.Text = awardName
                    table.Cell(tableRowStart + ir, 5).Range.Text = awardUnit
                Next

                ' Clearing tran after the commit keeps the Catch block from trying to roll back a
                ' committed transaction.
                tran.Commit()
                tran = Nothing
                insertSucceeded = True

                CloseConn()
            End If
        Catch ex As Exception
            ' Rollback errors are swallowed, so the message shown is the original failure.
            If tran IsNot Nothing Then
                Try
                    tran.Rollback()
                Catch
                End Try
            End If
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors each keystroke into column 1 of the selected row; the other four handlers do the
    ''' same for columns 2 to 5.
    ''' </summary>
    Private Sub txtTeachResultName_TextChanged(sender As Object, e As EventArgs) Handles txtTeachResultName.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim tb As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(1).Value = tb.Text
    End Sub

    Private Sub txtAwardDate_TextChanged(sender As Object, e As EventArgs) Handles txtAwardDate.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim tb As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(2).Value = tb.Text
    End Sub

    Private Sub txtAwardLevel_TextChanged(sender As Object, e As EventArgs) Handles txtAwardLevel.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim tb As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(3).Value = tb.Text
    End Sub

    Private Sub txtAwardName_TextChanged(sender As Object, e As EventArgs) Handles txtAwardName.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim tb As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(4).Value = tb.Text
    End Sub

    Private Sub txtAwardUnit_TextChanged(sender As Object, e As EventArgs) Handles txtAwardUnit.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim tb As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(5).Value = tb.Text
    End Sub

    ''' <summary>
    ''' Each GotFocus handler calls SetSelectedCtrl with g_tvCode and puts a field-specific hint in
    ''' the shared g_lblHint label.
    ''' </summary>
    Private Sub txtTeachResultName_GotFocus(sender As Object, e As EventArgs) Handles txtTeachResultName.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "获奖教学成果名称。"
    End Sub

    Private Sub txtAwardDate_GotFocus(sender As Object, e As EventArgs) Handles txtAwardDate.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The date hint asks for the YYYY-MM-DD form used in Check's error message, with day 01
        ' when the exact day is unknown.
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtAwardLevel_GotFocus(sender As Object, e As EventArgs) Handles txtAwardLevel.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "等级。"
    End Sub

    Private Sub txtAwardName_GotFocus(sender As Object, e As EventArgs) Handles txtAwardName.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "奖项名称。"
    End Sub

    Private Sub txtAwardUnit_GotFocus(sender As Object, e As EventArgs) Handles txtAwardUnit.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "授奖部门。"
    End Sub
#End Region

End Class

' Edits a list of project records in a grid, stores them in the SQLite table ts_project_info, and
' writes them into a Word table located through a bookmark. The grid is the working copy. init
' fills it from the database, CellClick copies the current row into the text boxes, and each box's
' TextChanged handler writes edits back into the row at selectedIndex. Save runs Check over every
' row, then InsertToWord replaces all database rows and rewrites the Word table in one pass, and
' Cancel reloads from the database.
Imports System.Data.SQLite
Imports Microsoft.Office.Interop.Word

''' <summary>
''' Implements IUserControl so the host can drive it through Add, Edit, Del, MoveUp, MoveDown, Save
''' and Cancel. Grid columns are 0 serial, 1 name, 2 source display text, 3 budget, 4 start date, 5
''' end date, 6 ranking and 7 raw source codes.
''' </summary>
Public Class UcProject
    Implements IUserControl

    '定义个序号列
    Private initRowsCount As Integer
    ''' <summary>
    ''' 当前操作单元格行索引
    ''' </summary>
    ''' <remarks></remarks>
    Private selectedIndex As Integer
    ''' <summary>
    ''' 最大行索引
    ''' </summary>
    ''' <remarks></remarks>
    Private maxRowIndex As Integer
    ''' <summary>
    ''' Serial value of the current row, read from column 0 in CellClick.
    ''' </summary>
    Private serialNo As Integer
    '最大行数、起始行
    Private tableMaxRowCount As Integer = 10
    ''' <summary>
    ''' Grid row i lands on Word row tableRowStart + i. With the cap of 10 rows, the data occupies
    ''' Word rows 2 through 11.
    ''' </summary>
    Private tableRowStart As Integer = 2
    ''' <summary>
    ''' Word table found through the constructor's bookmark. InsertToWord addresses it by 1-based
    ''' row and column.
    ''' </summary>
    Private table As Table
    Private range As BookMarksRange

    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
    End Sub

    Public Sub New(ByVal bookMarkStart As String)

        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' Only the Table of the bookmark range is kept. The parameterless constructor leaves table
        ' unset and loads nothing, so only this constructor prepares the control for InsertToWord.
        table = New BookMarksRange(bookMarkStart, Nothing).Table
        ''刷新显示
        init()
        '设置全部不可编辑
        Me.Dock = DockStyle.Fill
        ' Starts read-only. Edit enables the panel and Cancel disables it again.
        SetEnable(False)
    End Sub

    Private Sub SetEnable(ByVal enable As Boolean)
        SetCtrlEnabled(TableLayoutPanel2, enable)
    End Sub

#Region "增删改查"


    Public Function Add() As Boolean Implements IUserControl.Add
        '编号顺延
        maxRowIndex = maxRowIndex + 1
        DataGridView1.Rows.Add(maxRowIndex, "")
        ' 显示被选中的行  
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)
        selectedIndex = DataGridView1.CurrentRow.Index
        ' CellClick serves as a refresh routine here. It ignores its arguments and reloads the
        ' boxes from the current row, which blanks them because the new row's cells are empty.
        DataGridView1_CellClick(Nothing, Nothing)
        Return True
    End Function

    ''' <summary>
    ''' Discards unsaved grid changes by reloading from the database. Save also calls it after
    ''' writing.
    ''' </summary>
    Public Sub Cancel() Implements IUserControl.Cancel
        SetEnable(False)
        init()
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Removes the row from the grid only. The database and Word table change on the next Save,
    ''' which rewrites everything.
    ''' </summary>
    Public Sub Del() Implements IUserControl.Del
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Records the edit state in the shared _UCStateTables slot for the current control. An empty
    ''' grid gets a first row through the Add of the _UCTables entry, and the state then switches to
    ''' AddClick.
    ''' </summary>
    Public Sub Edit() Implements IUserControl.Edit
        SetEnable(True)
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick
        If DataGridView1.Rows.Count = 0 Then
            _UCTables(_CurrentUCIndex).Add()
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).AddClick
        End If
    End Sub

    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        Return initRowsCount
    End Function
    '下移当前行
    Public Sub MoveDown() Implements IUserControl.MoveDown
        ' Swaps values cell by cell with the row below, column 0 included, so the serial travels
        ' with the record. The last row has nothing below it and is left unchanged.
        Dim currentIndex As Integer = DataGridView1.CurrentCell.RowIndex
        If currentIndex = DataGridView1.RowCount - 1 Then
            Exit Sub
        End If
        Dim temp As String
        For i = 0 To DataGridView1.ColumnCount - 1
            temp = DataGridView1.CurrentRow.Cells(i).Value
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(currentIndex + 1).Cells(i).Value
            DataGridView1.Rows(currentIndex + 1).Cells(i).Value = temp
        Next
        ' Moving the current cell keeps the moved record selected, so repeated calls keep moving
        ' the same record.
        DataGridView1.Rows(currentIndex + 1).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(currentIndex + 1).Cells(0)
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub
    '上移当前行
    Public Sub MoveUp() Implements IUserControl.MoveUp
        ' Mirrors MoveDown in the other direction: the first row has nothing above it and is left
        ' unchanged.
        Dim currentIndex As Integer = DataGridView1.CurrentCell.RowIndex
        If currentIndex = 0 Then
            Exit Sub
        End If
        Dim temp As String
        For i = 0 To DataGridView1.ColumnCount - 1
            temp = DataGridView1.CurrentRow.Cells(i).Value
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(currentIndex - 1).Cells(i).Value
            DataGridView1.Rows(currentIndex - 1).Cells(i).Value = temp
        Next
        DataGridView1.Rows(currentIndex - 1).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(currentIndex - 1).Cells(0)
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Returns True whenever Check passes. InsertToWord reports its own errors in a message box,
    ''' and Cancel then reloads whatever the database holds.
    ''' </summary>
    Public Function Save() As Boolean Implements IUserControl.Save
        If Check() Then
            InsertToWord()
            Cancel()
            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' Also called directly with Nothing arguments as a refresh, since only the current row is
    ''' used. When rows exist but none is current, row 0 is made current first.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.Rows.Count > 0 Then
            If DataGridView1.CurrentRow Is Nothing Then
                DataGridView1.Rows(0).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If
            ' selectedIndex is set before the boxes are filled because each assignment below fires
            ' a TextChanged handler that writes into row selectedIndex. If it were set afterwards,
            ' the previous row would be overwritten with this row's values.
            selectedIndex = DataGridView1.CurrentRow.Index
            serialNo = CInt(DataGridView1.Rows(selectedIndex).Cells(0).Value)
            txtProjectName.Text = DataGridView1.Rows(selectedIndex).Cells(1).Value
            txtProjectFrom.Text = DataGridView1.Rows(selectedIndex).Cells(2).Value
            txtBudget.Text = DataGridView1.Rows(selectedIndex).Cells(3).Value
            txtStarted.Text = DataGridView1.Rows(selectedIndex).Cells(4).Value
            txtEnding.Text = DataGridView1.Rows(selectedIndex).Cells(5).Value
            txtRanking.Text = DataGridView1.Rows(selectedIndex).Cells(6).Value
            lblProjectFrom.Text = DataGridView1.Rows(selectedIndex).Cells(7).Value
        Else
            txtProjectName.Text = ""
            txtProjectFrom.Text = ""
            txtBudget.Text = ""
            txtStarted.Text = ""
            txtEnding.Text = ""
            txtRanking.Text = ""
            lblProjectFrom.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' check
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Check() As Boolean
        ' Checks rows in order and stops at the first problem. It selects that row and column,
        ' refreshes the boxes and focuses the matching box so the user lands on the bad field.
        Dim id As String
        Dim projectName, projectNFrom, projectNBudget, projectNStart, projectNEnd, projectNPro As String
        ' The cap matches the Word rows that InsertToWord clears and fills, rows 2 through 11.
        If DataGridView1.Rows.Count > tableMaxRowCount Then
            MsgBox("项目数量不能超过" & tableMaxRowCount & "个。", MsgBoxStyle.OkOnly, "提示")
            Return False
        End If
        For i = 0 To DataGridView1.Rows.Count - 1
            id = CStr(DataGridView1.Rows(i).Cells(0).Value)
            projectName = DataGridView1.Rows(i).Cells(1).Value
            projectNFrom = DataGridView1.Rows(i).Cells(2).Value
            projectNBudget = DataGridView1.Rows(i).Cells(3).Value
            projectNStart = DataGridView1.Rows(i).Cells(4).Value
            projectNEnd = DataGridView1.Rows(i).Cells(5).Value
            projectNPro = DataGridView1.Rows(i).Cells(6).Value

            If IsEmpty(projectName) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(1)
                MsgBox("序号" + id + "的项目名称不能为空。", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtProjectName.Focus()
                Return False
            End If
            If IsEmpty(projectNFrom) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(2)
                MsgBox("序号" + id + "的项目来源不能为空", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtProjectFrom.Focus()
                Return False
            End If
            If IsEmpty(projectNBudget) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(3)
                MsgBox("序号" + id + "的经费不能为空", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtBudget.Focus()
                Return False
            End If
            If IsEmpty(projectNStart) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(4)
                MsgBox("序号" + id + "的开始时间 必须填写 如：2015-01-01", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtStarted.Focus()
                Return False
            Else
                ' The format is judged by UtilsModule.IsDate, and the message shows YYYY-MM-DD as
                ' the expected form.
                If Not UtilsModule.IsDate(projectNStart) Then
                    DataGridView1.Rows(i).Selected = True
                    DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(4)
                    MsgBox("序号" + id + "的开始时间 格式不正确 如：2015-01-01", MsgBoxStyle.OkOnly, "提示")
                    DataGridView1_CellClick(Nothing, Nothing)
                    txtStarted.Focus()
                    Return False
                End If
            End If
            If IsEmpty(projectNEnd) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(5)
                MsgBox("序号" + id + "的结束时间 必须填写 如：2015-01-01", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtEnding.Focus()
                Return False
            Else
                If Not UtilsModule.IsDate(projectNEnd) Then
                    DataGridView1.Rows(i).Selected = True
                    DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(5)
                    MsgBox("序号" + id + "的结束时间 格式不正确 如：2015-01-01", MsgBoxStyle.OkOnly, "提示")
                    DataGridView1_CellClick(Nothing, Nothing)
                    txtEnding.Focus()
                    Return False
                End If
            End If
            ' By this point both dates have passed the checks above, so Date.Parse only sees text
            ' that IsDate accepted. A start of 2015-03-01 with an end of 2015-01-01 gives Compare
            ' > 0 and is rejected, while equal dates pass.
            If Not IsEmpty(projectNStart) And Not IsEmpty(projectNEnd) Then
                Dim startDate = Date.Parse(projectNStart)
                Dim endDate = Date.Parse(projectNEnd)
                If (Date.Compare(startDate, endDate) > 0) Then
                    MsgBox("起始时间大于完成时间，请重新填写", MsgBoxStyle.OkOnly, "提示")
                    txtStarted.Focus()
                    Return False
                End If
            End If
            If IsEmpty(projectNPro) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(6)
                MsgBox("序号" + id + "的其中排序 不能为空", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtRanking.Focus()
                Return False
            End If

        Next
        Return True
    End Function

    ''' <summary>
    ''' Turns one source code into its name from the CODE rows tagged 'source'. It returns the last
    ''' match, or an empty string when nothing matches. It uses the connection as it is, so the
    ''' caller must already have it open, as init does.
    ''' </summary>
    Private Function getSourceName(ByVal str As String) As String

        Dim sql As String = "SELECT c.NAME AS source_name FROM CODE c WHERE c.tag = 'source' and c.CODE = @code"
        Dim sourceName As String = ""

        Dim codeCmd As SQLiteCommand = New SQLiteCommand(sql, DBHelper.GetConn)
        codeCmd.Parameters.Add(New SQLiteParameter("@code", str))
        Dim dr As SQLiteDataReader = codeCmd.ExecuteReader
        While dr.Read
            sourceName = dr("source_name").ToString
        End While
        dr.Close()
        codeCmd.Dispose()

        Return sourceName
    End Function
    ''' <summary>
    ''' 初始化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub init()
        ' Rebuilds the grid from the database, discarding unsaved edits, and resets the counters
        ' that Add and GetRowsCount rely on.
        Me.DataGridView1.Rows.Clear()
        selectedIndex = 0
        Try
            If DBHelper.doOpenConn Then
                Dim sql As String = "SELECT * FROM 'ts_project_info'"
                Dim cmd As SQLiteCommand = New SQLiteCommand(sql, DBHelper.GetConn)
                Dim dr As SQLiteDataReader = cmd.ExecuteReader
                While dr.Read
                    Dim sourceStr As String = ""
                    Dim id As String = dr("id").ToString
                    Dim projectName As String = dr("project_name").ToString
                    Dim projectFrom As String = dr("project_source").ToString

                    ' project_source holds comma-separated codes, and each one becomes
                    ' 'code-name;' for display. For example, 'A1,B' shows as A1, a dash, A1's name
                    ' and a semicolon, followed by the same for B. The raw string is kept in
                    ' column 7.
                    Dim projectFroms() As String = projectFrom.Split(",")
                    For Each pf As String In projectFroms
                        ' getSourceName runs its own query while this reader is still open on the
                        ' same connection.
                        sourceStr &= pf & "-" & getSourceName(pf) & ";"
                    Next
                    Dim projectCost As String = dr("project_cost").ToString
                    Dim projectTimeStart As String = dr("project_time_start").ToString
                    Dim projectTimeEnd As String = dr("project_time_end").ToString
                    Dim projectRanking As String = dr("project_ranking").ToString

                    DataGridView1.Rows.Add(id, projectName, sourceStr, projectCost, projectTimeStart, projectTimeEnd, projectRanking, projectFrom)
                End While
                dr.Close()
                ' Fills the boxes from the current row, or from row 0 if no row is current.
                DataGridView1_CellClick(Nothing, Nothing)
                ' Both counters equal the loaded count, and Add continues its numbering from
                ' there.
                initRowsCount = DataGridView1.Rows.Count
                maxRowIndex = DataGridView1.Rows.Count
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            DBHelper.CloseConn()
        End Try
    End Sub
    ''' <summary>
    ''' 表格赋值
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InsertToWord()
        ' Replaces the whole table rather than updating rows. Everything is deleted, then each
        ' grid row is inserted in grid order with a fresh id, inside one transaction.
        Dim strDataCmd As SQLiteCommand
        Dim strDataSql As String
        Dim dgv As DataGridView
        Dim rowCount As Integer
        Dim trans As SQLiteTransaction = Nothing
        Try
            If DBHelper.doOpenConn Then
                trans = DBHelper.GetConn.BeginTransaction()
                strDataSql = "delete from ts_project_info"
                strDataCmd = New SQLiteCommand(strDataSql, DBHelper.GetConn)
                strDataCmd.ExecuteNonQuery()
                '执行插入
                For j As Integer = tableRowStart To tableMaxRowCount + 1
                    ' Clears every cell of Word rows tableRowStart through tableMaxRowCount + 1,
                    ' that is rows 2 to 11, so leftovers from a longer earlier list become blank.
                    ' Word indexes rows and cells from 1.
                    For k As Integer = 1 To table.Rows(j).Cells.Count
                        table.Rows(j).Cells(k).Range.Text = ""
                    Next
                Next

                strDataSql = "insert into ts_project_info(id, project_name, project_source, project_cost, project_time_start, project_time_end, project_ranking) VALUES (@id, @project_name, @project_source, @project_cost, @project_time_start, @project_time_end, @project_ranking)"
                dgv = Me.DataGridView1
                rowCount = dgv.Rows.Count
                strDataCmd = New SQLiteCommand(strDataSql, DBHelper.GetConn)

                For i As Integer = 0 To rowCount - 1
                    Dim projectName As String = DataGridView1.Rows(i).Cells(1).Value '项目名称
                    Dim projectFromCode As String = DataGridView1.Rows(i).Cells(7).Value '项目来源代码
                    Dim projectFrom As String = DataGridView1.Rows(i).Cells(2).Value '项目来源
                    Dim projectBudget As String = DataGridView1.Rows(i).Cells(3).Value 'cost
                    Dim projectStarted As String = DataGridView1.Rows(i).Cells(4).Value
                    Dim projectEnd As String = DataGridView1.Rows(i).Cells(5).Value
                    Dim projectRanking As String = DataGridView1.Rows(i).Cells(6).Value '其中排序

                    ' Ids are renumbered 1..n from grid order, so the serials in column 0 only
                    ' affect display and MoveUp/MoveDown only affect order. The database gets the
                    ' codes from column 7, while Word gets the display text from column 2.
                    strDataCmd.Parameters.Add(New SQLiteParameter("@id", i + 1))
                    strDataCmd.Parameters.Add(New SQLiteParameter("@project_name", projectName))
                    strDataCmd.Parameters.Add(New SQLiteParameter("@project_source", projectFromCode))
                    strDataCmd.Parameters.Add(New SQLiteParameter("@project_cost", projectBudget))
                    strDataCmd.Parameters.Add(New SQLiteParameter("@project_time_start", projectStarted))
                    strDataCmd.Parameters.Add(New SQLiteParameter("@project_time_end", projectEnd))
                    strDataCmd.Parameters.Add(New SQLiteParameter("@project_ranking", projectRanking))
                    strDataCmd.ExecuteNonQuery()

                    ' Grid row i goes to Word row tableRowStart + i, so the first record fills row
                    ' 2 and the tenth fills row 11.
                    table.Cell(tableRowStart + i, 1).Range.Text = i + 1
                    table.Cell(tableRowStart + i, 2).Range.Text = projectName
                    table.Cell(tableRowStart + i, 3).Range.Text = projectFrom
                    table.Cell(tableRowStart + i, 4).Range.Text = projectBudget
                    ' The period cell holds 'start至end' only when both dates are present. When
                    ' reached from Save, Check has already required both.
                    If Not IsEmpty(projectStarted) And Not IsEmpty(projectEnd) Then
                        table.Cell(tableRowStart + i, 5).Range.Text = projectStarted & "至" & projectEnd
                    Else
                        table.Cell(tableRowStart + i, 5).Range.Text = ""
                    End If
                    table.Cell(tableRowStart + i, 6).Range.Text = projectRanking
                Next
                trans.Commit()
                ' Clearing trans after the commit keeps the Catch from rolling back a transaction
                ' that is already committed.
                trans = Nothing
                DBHelper.CloseConn()
            End If
        Catch ex As Exception
            ' On failure the delete and inserts roll back, but Word cells already cleared or
            ' written keep their new contents.
            If trans IsNot Nothing Then
                trans.Rollback()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "事件"

    ''' <summary>
    ''' txtProjectName_TextChanged 单元格改变
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtProjectName_TextChanged(sender As Object, e As EventArgs) _
        Handles txtProjectName.TextChanged
        ' Writes the box text back into row selectedIndex. This also fires while CellClick refills
        ' the boxes, which writes back the same values.
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txt As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(1).Value = txt.Text
    End Sub

    Private Sub txtProjectFrom_TextChanged(sender As Object, e As EventArgs) _
        Handles txtProjectFrom.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txt As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(2).Value = txt.Text
    End Sub

    Private Sub txtBudget_TextChanged(sender As Object, e As EventArgs) _
           Handles txtBudget.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txt As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(3).Value = txt.Text
    End Sub
    ''' <summary>
    ''' txtBudget_KeyPress 限制输入
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtBudget_KeyPress(sender As Object, e As EventArgs) _
        Handles txtBudget.KeyPress
        '只允许数字
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txtStrated_TextChanged(sender As Object, e As EventArgs) _
        Handles txtStarted.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txt As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(4).Value = txt.Text
    End Sub

    Private Sub txtEnding_TextChanged(sender As Object, e As EventArgs) _
      Handles txtEnding.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txt As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(5).Value = txt.Text
    End Sub

    Private Sub txtRanking_TextChanged(sender As Object, e As EventArgs) _
      Handles txtRanking.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txt As TextBoxEx = CType(sender, TextBoxEx)
        DataGridView1.Rows(selectedIndex).Cells(6).Value = txt.Text
    End Sub

    Private Sub lblProjectFrom_TextChanged(sender As Object, e As EventArgs) _
       Handles lblProjectFrom.TextChanged
        ' Keeps column 7, the stored source codes, in step with the label's text.
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        Dim txt As Label = CType(sender, Label)
        DataGridView1.Rows(selectedIndex).Cells(7).Value = txt.Text
    End Sub
#End Region

    Private Sub txtProjectName_GotFocus(sender As Object, e As EventArgs) _
        Handles txtProjectName.GotFocus
        ' Plain fields detach the shared code tree and show their own hint.
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "项目名称，必填。"
    End Sub

    Private Sub txtProjectFrom_GotFocus(sender As Object, e As EventArgs) _
        Handles txtProjectFrom.GotFocus
        txtProjectFrom.SelectionStart = 0
        g_lblHint.Text = "在本栏填写任务来源代码及名称,不同任务来源间请用""；""隔开。" +
        "A1、国家科技攻关计划，" +
        "A2、863计划，" +
        "A3、973计划，" +
        "A4、其他计划；" +
        "B.部委计划；" +
        "C.省、市、自治区计划；" +
        "D1、国家自然科学基金，" +
        "D2、其他基金；" +
        "E.企业；F.国际合作；" +
        "G.非职务； " +
        "H.自选；I.其他； -般不超过200个字符。"
        ' Ties the shared code tree to the source box and its label, with checkboxes on.
        SetSelectedCtrl(txtProjectFrom, lblProjectFrom, True, g_tvCode)
        Dim tag As String = txtProjectFrom.Tag
        getNode(tag, g_tvCode, Nothing, True)
        ' Re-checks tree nodes for the entries in g_multipleChooseStr, split on ';'. A top-level
        ' node without children is checked when its text matches an entry. For a node with
        ' children, matching children are checked, the node expands once any child matches, and it
        ' is checked when the match count reaches its child count. For example, entries 'X;Y'
        ' against a node whose two children are X and Y check both children and then the node.
        If g_multipleChooseStr <> "" Then
            Dim children() As String = g_multipleChooseStr.Split(";")
            For Each n As TreeNode In g_tvCode.Nodes
                ' count is reset for each top-level node and accumulates across all entries.
                Dim count As Integer = 0
                For Each c As String In children
                    If n.Nodes.Count > 0 Then
                        For Each c1 As TreeNode In n.Nodes
                            If c.Equals(c1.Text) Then
                                c1.Checked = True
                                count += 1
                            End If
                        Next
                        If count > 0 Then
                            n.Expand()
                        End If

                        If count = n.Nodes.Count Then
                            n.Checked = True
                        End If
                    Else
                        If c.Equals(n.Text) Then
                            n.Checked = True
                        End If
                    End If
                Next
            Next
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) _
        Handles DataGridView1.CellContentClick
        ' Clicking cell content ties the tree to the source box and label, with checkboxes turned
        ' off.
        SetSelectedCtrl(txtProjectFrom, lblProjectFrom, True, g_tvCode)
        g_tvCode.CheckBoxes = False
    End Sub

    Private Sub txtBudget_GotFocus(sender As Object, e As EventArgs) _
        Handles txtBudget.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "经费。"
    End Sub

    Private Sub txtStarted_GotFocus(sender As Object, e As EventArgs) _
        Handles txtStarted.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtEndings_GotFocus(sender As Object, e As EventArgs) _
        Handles txtEnding.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub

    Private Sub txtRanking_GotFocus(sender As Object, e As EventArgs) _
       Handles txtRanking.GotFocus
        ' The hint gives 1 for the project leader and 2 for a participant.
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "其中排序，项目主持人为1、项目参与人为2。"
    End Sub


End Class

' Keeps up to three proposer records in a grid that is loaded from the SQLite table
' ts_proposer_info and saved back to that table and to a Word table and its bookmarks. init fills
' the grid. DataGridView1_CellClick copies the current row into the side text boxes and code
' labels, and each box's TextChanged handler writes edits back into that same row. Every method
' indexes the nine grid columns by number: 0 serial, 1 name, 2 age, 3 sex name, 4 title name, 5
' work unit, 6 mobile, 7 sex code, 8 title code. Add, Edit, Del, MoveUp, MoveDown, Cancel and Save
' are reached through IUserControl. Save runs Check, then InsertToWord, then Cancel, which
' disables editing and reloads from the database.
Imports System.Data.SQLite
Imports Microsoft.Office.Interop

Public Class UcProposerInfo
    Implements IUserControl

    ''' <summary>
    ''' Row count captured at the end of the last successful init; GetRowsCount reports this value,
    ''' so it changes only on reload, not on Add or Del.
    ''' </summary>
    Private initRowsCount As Integer        ' 初始化时数据行的数量
    ''' <summary>
    ''' Index of the grid row the editor boxes currently show; every TextChanged handler writes into
    ''' this row, so it must be set before the boxes are filled.
    ''' </summary>
    Private selectedIndex As Integer        ' 被选中的行的序号
    ''' <summary>
    ''' Source of the serial in column 0 for new rows: init sets it to the loaded row count and Add
    ''' increments it, and Del never lowers it, so after loading 2 rows and deleting one, the next
    ''' Add gets serial 3.
    ''' </summary>
    Private maxRowIndex As Integer          ' 行的最大的序号
    Private serialNo As Integer

    ' 表格数量为3
    Private tableMaxRowCount As Integer = 3
    ' 填充到word的表格中时的开始行数
    Private tableRowStart As Integer = 4
    ' word的表格
    Private table As Microsoft.Office.Interop.Word.Table
    ' 书签范围
    Private range As BookMarksRange

    ''' <summary>
    ''' Designer constructor: it loads no data and leaves table as Nothing, and InsertToWord writes
    ''' through table.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Runtime constructor: gets the Word table from the bookmark named by bookMarkStart, loads
    ''' rows from the database, and starts read-only until Edit enables the controls.
    ''' </summary>
    Public Sub New(ByVal bookMarkStart As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        ' 获得表格
        table = New BookMarksRange(bookMarkStart, Nothing).Table()

        ' 初始化数据
        init()

        Me.Dock = DockStyle.Fill

        ' 置灰
        SetEnable(False)

    End Sub

    ' 设置控件的可用与禁用状态
    Private Sub SetEnable(ByVal enable As Boolean)

        ' 禁用或者可用
        SetCtrlEnabled(TableLayoutPanel2, enable)

        ' 如果选择单位的面板是可见的，就置为不可见
        If workUnitBox.Visible = True Then
            ' The work-unit entry box is closed on every toggle, so Cancel and Save also close a
            ' half-typed unit name.
            workUnitBox.Hide()
        End If

        ' 编辑按钮的禁用与可用
        workUnitEdit.Enabled = enable

    End Sub

    ' 添加一行空的数据
    Public Function Add() As Boolean Implements IUserControl.Add

        ' The limit also sets how many Word table rows and bookmark pairs InsertToWord fills; with
        ' 3 rows already present the add is refused and False goes back to the caller.
        If DataGridView1.Rows.Count >= tableMaxRowCount Then
            MsgBox("提名人最多只能有" & tableMaxRowCount & "个。", MsgBoxStyle.OkOnly, "提示")
            Return False
        End If

        maxRowIndex += 1
        ' Only the serial and an empty name are supplied; columns 2 to 8 start as Nothing, which
        ' the editor boxes show as empty when CellClick loads the row.
        DataGridView1.Rows.Add(maxRowIndex, "")

        ' 默认选择新添加的空白行
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)

        selectedIndex = DataGridView1.CurrentRow.Index

        ' 点击行，修改数据
        DataGridView1_CellClick(Nothing, Nothing)

        Return True

    End Function

    ' 取消添加或者编辑按钮
    Public Sub Cancel() Implements IUserControl.Cancel

        ' 禁用
        SetEnable(False)

        ' 初始化填充数据
        init()

        ' 点击行，修改数据
        DataGridView1_CellClick(Nothing, Nothing)

    End Sub

    ' 删除按钮
    Public Sub Del() Implements IUserControl.Del

        ' Removes the row holding the current cell; CellClick then loads the row that becomes
        ' current, or row 0, or clears the boxes when none remain. The database changes only when
        ' Save rewrites the table.
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex)

        ' 点击行，修改数据
        DataGridView1_CellClick(Nothing, Nothing)

    End Sub

    ' 编辑按钮
    Public Sub Edit() Implements IUserControl.Edit

        ' 开放
        SetEnable(True)

        ' 设置UC状态表为编辑状态
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick

        ' An empty grid gets a blank row at once through Add on _UCTables(_CurrentUCIndex), and
        ' the state entry is then replaced again with its AddClick value.
        If DataGridView1.Rows.Count = 0 Then
            _UCTables(_CurrentUCIndex).Add()
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).AddClick
        End If

    End Sub

    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount

        ' Returns the count from the last load, so unsaved adds and deletes are not reflected.
        Return initRowsCount

    End Function

    ' 下移
    Public Sub MoveDown() Implements IUserControl.MoveDown

        ' Swaps all columns of the current row and the next row, including the serial in column 0
        ' and the codes in 7 and 8, so a row's serial moves with its data; ranking in the database
        ' is renumbered from grid order only on Save.
        Dim selectedRowIndex As Integer = DataGridView1.CurrentCell.RowIndex

        ' 如果是最后一行，就不做操作
        If selectedRowIndex = DataGridView1.RowCount - 1 Then
            Exit Sub
        End If

        Dim tempStr As String

        ' 将当前行的数据与后一行的数据交换
        For i = 0 To DataGridView1.ColumnCount - 1
            tempStr = DataGridView1.CurrentRow.Cells(i).Value
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(selectedRowIndex + 1).Cells(i).Value
            DataGridView1.Rows(selectedRowIndex + 1).Cells(i).Value = tempStr
        Next

        ' The selection moves to the neighbour so it follows the moved data; e.g. moving row 0
        ' down leaves row 1 current, and CellClick reloads the boxes from it.
        DataGridView1.Rows(selectedRowIndex + 1).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(selectedRowIndex + 1).Cells(0)

        ' 点击行，修改数据
        DataGridView1_CellClick(Nothing, Nothing)

    End Sub

    ' 上移
    Public Sub MoveUp() Implements IUserControl.MoveUp

        ' Mirror of MoveDown using the previous row; row 0 cannot move up.
        Dim selectedRowIndex As Integer = DataGridView1.CurrentCell.RowIndex

        ' 如果是第一行，就不做操作
        If selectedRowIndex = 0 Then
            Exit Sub
        End If

        Dim tempStr As String

        ' 将当前行的数据与前一行的数据交换
        For i = 0 To DataGridView1.ColumnCount - 1
            tempStr = DataGridView1.CurrentRow.Cells(i).Value
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(selectedRowIndex - 1).Cells(i).Value
            DataGridView1.Rows(selectedRowIndex - 1).Cells(i).Value = tempStr
        Next

        DataGridView1.Rows(selectedRowIndex - 1).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(selectedRowIndex - 1).Cells(0)

        ' 点击行，修改数据
        DataGridView1_CellClick(Nothing, Nothing)

    End Sub

    ' 保存按钮
    Public Function Save() As Boolean Implements IUserControl.Save

        ' InsertToWord reports its own failures in a message box and returns no status, so Save
        ' returns True once Check passes; Cancel then reloads the grid from what the database now
        ' holds.
        If Check() Then
            ' 插入到数据库和word
            InsertToWord()
            ' 恢复禁用状态并重新加载
            Cancel()
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Most members call this directly with Nothing arguments, which works because neither argument
    ''' is read; it copies the current row into the editor boxes and code labels.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If DataGridView1.Rows.Count > 0 Then

            ' 因为选中删除每一行时会触发click事件，这时候currentRow是空的，所以要加这段
            If DataGridView1.CurrentRow Is Nothing Then
                DataGridView1.Rows(0).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If

            ' selectedIndex is set before any box is filled because each assignment below raises
            ' that box's TextChanged, which writes the same value back into Rows(selectedIndex); a
            ' stale index would copy this row's values over another row.
            selectedIndex = DataGridView1.CurrentRow.Index
            serialNo = DataGridView1.Rows(selectedIndex).Cells(0).Value
            txtName.Text = DataGridView1.Rows(selectedIndex).Cells(1).Value
            txtAge.Text = DataGridView1.Rows(selectedIndex).Cells(2).Value
            txtSex.Text = DataGridView1.Rows(selectedIndex).Cells(3).Value
            txtPosition.Text = DataGridView1.Rows(selectedIndex).Cells(4).Value
            txtRecUnit.Text = DataGridView1.Rows(selectedIndex).Cells(5).Value
            txtMobileNo.Text = DataGridView1.Rows(selectedIndex).Cells(6).Value
            lblSex.Text = DataGridView1.Rows(selectedIndex).Cells(7).Value
            lblPosition.Text = DataGridView1.Rows(selectedIndex).Cells(8).Value
        Else
            ' With no rows the boxes are cleared, and their TextChanged handlers return early
            ' because the grid is empty.
            txtName.Text = ""
            txtAge.Text = ""
            txtSex.Text = ""
            txtPosition.Text = ""
            txtRecUnit.Text = ""
            txtMobileNo.Text = ""
            lblSex.Text = ""
            lblPosition.Text = ""
        End If

    End Sub

    ' 检查
    Private Function Check() As Boolean

        Dim id As String
        Dim name As String
        Dim sex As String
        Dim position As String
        Dim recUnit As String
        Dim mobile As String

        ' 检查信息是否填写完整
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            id = DataGridView1.Rows(i).Cells(0).Value
            name = DataGridView1.Rows(i).Cells(1).Value
            ' Sex and title are checked through their display columns 3 and 4, not the code
            ' columns 7 and 8; age is not validated.
            sex = DataGridView1.Rows(i).Cells(3).Value
            position = DataGridView1.Rows(i).Cells(4).Value
            recUnit = DataGridView1.Rows(i).Cells(5).Value
            mobile = DataGridView1.Rows(i).Cells(6).Value

            ' 校验
            ' 姓名、性别、职务职称、工作单位均为必填项，不能为空。
            ' 手机号码的格式要求校验
            If IsEmpty(name) Then
                ' On the first failure the row is selected, the failing column becomes current,
                ' and CellClick loads that row so the focused box shows the value to fix; later
                ' rows are not checked.
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(1)
                MsgBox("序号" & id & "的姓名不能为空。", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtName.Focus()
                Return False
            End If

            If IsEmpty(sex) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(3)
                MsgBox("序号" & id & "的性别不能为空。", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtSex.Focus()
                Return False
            End If

            If IsEmpty(position) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(4)
                MsgBox("序号" & id & "的职务、职称不能为空。", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtPosition.Focus()
                Return False
            End If

            If IsEmpty(recUnit) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(5)
                MsgBox("序号" & id & "的工作单位不能为空。", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtRecUnit.Focus()
                Return False
            End If

            ' Mobile is optional: an empty value passes, and a non-empty one must satisfy
            ' IsMobile.
            If Not IsEmpty(mobile) Then
                If Not IsMobile(mobile) Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(6)
                    MsgBox("序号" & id & "的手机号码 格式不正确", MsgBoxStyle.OkOnly, "提示")
                    DataGridView1_CellClick(Nothing, Nothing)
                    txtMobileNo.Focus()
                    Return False
                End If
            End If

        Next

        Return True

    End Function

    ' 从数据库中初始化数据到列表
    Private Sub init()

        ' 先清空列表
        DataGridView1.Rows.Clear()

        ' 默认是第一行
        selectedIndex = 0

        ' 执行SQL语句，将数据加载到datagridview中
        Dim sqlStr As String
        Dim dataReader As SQLiteDataReader
        Dim command As SQLiteCommand
        Dim age As String
        Dim mobileNo As String
        Dim recUnit As String
        Dim ranking As String
        Dim name As String
        Dim position As String
        Dim sex_name As String
        Dim sex As String
        Dim title As String

        ' If the connection cannot be opened, the grid stays empty and initRowsCount and
        ' maxRowIndex keep their old values.
        Try

            If (DBHelper.doOpenConn() = True) Then

                ' SELECT * plus two lookups in CODE turn the sex and title codes into names, each
                ' filtered by its Tag so the same code value in the two code groups cannot mix; an
                ' unmatched code yields NULL. With no ORDER BY, rows appear in whatever order
                ' SQLite returns them.
                sqlStr = "SELECT *,(SELECT c.NAME FROM CODE c WHERE c.CODE = sex AND c.Tag = 'sex') AS sex_name, (SELECT c.NAME FROM CODE c WHERE c.CODE = title AND c.Tag = 'technicalTitle') AS position FROM 'ts_proposer_info'"
                command = New SQLiteCommand(sqlStr, DBHelper.GetConn())
                dataReader = command.ExecuteReader()
                While (dataReader.Read())

                    ' NULL columns come through as DBNull, whose ToString gives an empty string.
                    ranking = dataReader.Item("ranking").ToString()
                    name = dataReader.Item("name").ToString()
                    age = dataReader.Item("age").ToString()
                    sex_name = dataReader.Item("sex_name").ToString()
                    position = dataReader.Item("position").ToString()
                    recUnit = dataReader.Item("work_unit").ToString()
                    mobileNo = dataReader.Item("mobilephone").ToString()
                    sex = dataReader.Item("sex").ToString()
                    title = dataReader.Item("title").ToString()

                    ' This argument order fixes the nine-column grid layout that every other
                    ' method indexes by number.
                    DataGridView1.Rows.Add(ranking, name, age, sex_name, position, recUnit, mobileNo, sex, title)

                End While
                dataReader.Close()

                ' 点击行，修改数据
                DataGridView1_CellClick(Nothing, Nothing)

                ' 获取初始化时候数据的行数
                initRowsCount = DataGridView1.Rows.Count
                ' 行数最大的序号赋值
                maxRowIndex = DataGridView1.Rows.Count

            End If

        Catch e As Exception
            MsgBox(e.Message)
        Finally
            ' The connection is closed whether loading succeeded or failed.
            DBHelper.CloseConn()
        End Try


    End Sub

    ''' <summary>
    ''' Writes the grid to three places in order: the name and unit bookmark pairs, the
    ''' ts_proposer_info table (deleted and reinserted inside one transaction), and Word table rows
    ''' 4 to 6.
    ''' </summary>
    Private Sub InsertToWord()

        Dim name As String
        Dim age As String
        Dim recUnit As String
        Dim ranking As String

        ' 先清空书签
        InputDocByBookmark("提名人1", "")
        InputDocByBookmark("提名人单位1", "")
        InputDocByBookmark("提名人2", "")
        InputDocByBookmark("提名人单位2", "")
        InputDocByBookmark("提名人3", "")
        InputDocByBookmark("提名人单位3", "")

        ' 填充书签
        If DataGridView1.Rows.Count = 1 Then
            InputDocByBookmark("提名人1", Trim(DataGridView1.Rows(0).Cells(1).Value))
            InputDocByBookmark("提名人单位1", Trim(DataGridView1.Rows(0).Cells(5).Value))
        ElseIf DataGridView1.Rows.Count = 2 Then
            InputDocByBookmark("提名人1", Trim(DataGridView1.Rows(0).Cells(1).Value))
            InputDocByBookmark("提名人单位1", Trim(DataGridView1.Rows(0).Cells(5).Value))
            InputDocByBookmark("提名人2", Trim(DataGridView1.Rows(1).Cells(1).Value))
            InputDocByBookmark("提名人单位2", Trim(DataGridView1.Rows(1).Cells(5).Value))
        ElseIf DataGridView1.Rows.Count = 3 Then
            InputDocByBookmark("提名人1", Trim(DataGridView1.Rows(0).Cells(1).Value))
            InputDocByBookmark("提名人单位1", Trim(DataGridView1.Rows(0).Cells(5).Value))
            InputDocByBookmark("提名人2", Trim(DataGridView1.Rows(1).Cells(1).Value))
            InputDocByBookmark("提名人单位2", Trim(DataGridView1.Rows(1).Cells(5).Value))
            InputDocByBookmark("提名人3", Trim(DataGridView1.Rows(2).Cells(1).Value))
            InputDocByBookmark("提名人单位3", Trim(DataGridView1.Rows(2).Cells(5).Value))
        End If

        ' 插入到数据库
        Dim mobieNo As String
        Dim sqlStr As String
        Dim command As SQLiteCommand
        Dim rowCount As Integer
        Dim recUtit As String
        Dim i As Integer

        Dim posi As String
        Dim sex As String
        Dim sqlStrDel As String
        Dim commandDel As SQLiteCommand
        Dim trans As SQLiteTransaction = Nothing

        Try
            If (DBHelper.doOpenConn() = True) Then
                ' The delete of all rows and the inserts of the grid rows run between
                ' BeginTransaction and Commit, so a failure after the delete is rolled back in the
                ' Catch below.
                trans = DBHelper.GetConn().BeginTransaction()
                ' 先删除
                sqlStrDel = "delete from ts_proposer_info"
                commandDel = New SQLiteCommand(sqlStrDel, DBHelper.GetConn())
                commandDel.ExecuteNonQuery()

                ' 先清空word模板中已有的内容，保留原有格式
                For row As Integer = tableRowStart To tableRowStart + tableMaxRowCount - 1
                    ' All cells in table rows 4 to 6 are emptied first, so rows not rewritten
                    ' below keep no old data; setting Range.Text leaves the cell formatting in
                    ' place.
                    For col As Integer = 1 To table.Rows(row).Cells.Count
                        table.Rows(row).Cells(col).Range.Text = ""
                    Next
                Next

                ' 再插入
                sqlStr = "insert into ts_proposer_info(ranking, name, age, sex, title, work_unit, mobilephone) VALUES (@ranking, @name, @age, @sex, @title, @work_unit, @mobilephone)"
                rowCount = DataGridView1.Rows.Count
                command = New SQLiteCommand(sqlStr, DBHelper.GetConn())
                For i = 0 To rowCount - 1
                    name = DataGridView1.Rows(i).Cells(1).Value
                    age = DataGridView1.Rows(i).Cells(2).Value
                    ' The local names do not match what they read: posi holds the sex name from
                    ' column 3, recUtit the title name from column 4, and ranking the title code
                    ' from column 8, which is stored as title.
                    posi = DataGridView1.Rows(i).Cells(3).Value
                    recUtit = DataGridView1.Rows(i).Cells(4).Value
                    recUnit = DataGridView1.Rows(i).Cells(5).Value
                    mobieNo = DataGridView1.Rows(i).Cells(6).Value
                    sex = DataGridView1.Rows(i).Cells(7).Value

                    ranking = DataGridView1.Rows(i).Cells(8).Value
                    ' ranking is stored as grid position plus one, so rows are renumbered 1..n in
                    ' display order; e.g. a row moved to the top is saved with ranking 1.
                    command.Parameters.Add(New SQLiteParameter("@ranking", i + 1))
                    command.Parameters.Add(New SQLiteParameter("@name", name))
                    command.Parameters.Add(New SQLiteParameter("@age", age))
                    command.Parameters.Add(New SQLiteParameter("@sex", sex))
                    command.Parameters.Add(New SQLiteParameter("@title", ranking))
                    command.Parameters.Add(New SQLiteParameter("@work_unit", recUnit))
                    command.Parameters.Add(New SQLiteParameter("@mobilephone", mobieNo))

                    command.ExecuteNonQuery()

                    ' 再插入word的表格中
                    table.Cell(tableRowStart + i, 1).Range.Text = name
                    table.Cell(tableRowStart + i, 2).Range.Text = age
                    table.Cell(tableRowStart + i, 3).Range.Text = posi
                    table.Cell(tableRowStart + i, 4).Range.Text = recUtit
                    table.Cell(tableRowStart + i, 5).Range.Text = recUnit
                    table.Cell(tableRowStart + i, 6).Range.Text = mobieNo
                Next

                trans.Commit()
                ' trans is cleared after Commit, so the Catch rolls back only a transaction that
                ' was not committed.
                trans = Nothing
            End If
        Catch ex As Exception
            If trans IsNot Nothing Then
                trans.Rollback()
            End If
            MsgBox(ex.Message)
        Finally
            DBHelper.CloseConn()
        End Try

    End Sub

    ''' <summary>
    ''' Writes the name box back into column 1 of the row CellClick last loaded; the empty-grid
    ''' guard keeps Rows(selectedIndex) from failing when there are no rows.
    ''' </summary>
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

        ' 如果行为空，不做任何动作
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim textbox As TextBoxEx = sender

        DataGridView1.Rows(selectedIndex).Cells(1).Value = textbox.Text

    End Sub

    ''' <summary>
    ''' Age keystrokes are passed to CheckInputIsInteger with the value 3, which matches the
    ''' three-digit hint shown on focus.
    ''' </summary>
    Private Sub txtAge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAge.KeyPress

        CheckInputIsInteger(sender, e, 3)

    End Sub

    ''' <summary>
    ''' Same write-back for age, into column 2.
    ''' </summary>
    Private Sub txtAge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAge.TextChanged

        ' 如果行为空，不做任何动作
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim textbox As TextBoxEx = sender

        DataGridView1.Rows(selectedIndex).Cells(2).Value = textbox.Text

    End Sub

    ''' <summary>
    ''' Same write-back for the sex name, into column 3, the column Check tests.
    ''' </summary>
    Private Sub txtSex_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSex.TextChanged

        ' 如果行为空，不做任何动作
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim textbox As TextBoxEx = sender

        DataGridView1.Rows(selectedIndex).Cells(3).Value = textbox.Text

    End Sub

    ''' <summary>
    ''' Same write-back for the title name, into column 4, the column Check tests.
    ''' </summary>
    Private Sub txtPosition_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPosition.TextChanged

        ' 如果行为空，不做任何动作
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim textbox As TextBoxEx = sender

        DataGridView1.Rows(selectedIndex).Cells(4).Value = textbox.Text

    End Sub

    ''' <summary>
    ''' Same write-back for the work unit, into column 5; workUnitAdd_Click_1 also reaches this
    ''' column by setting txtRecUnit.
    ''' </summary>
    Private Sub txtRecUnit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRecUnit.TextChanged

        ' 如果行为空，不做任何动作
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim textbox As TextBoxEx = sender

        DataGridView1.Rows(selectedIndex).Cells(5).Value = textbox.Text

    End Sub

    ''' <summary>
    ''' Same write-back for the mobile number, into column 6.
    ''' </summary>
    Private Sub txtMobileNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMobileNo.TextChanged

        ' 如果行为空，不做任何动作
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim textbox As TextBoxEx = sender

        DataGridView1.Rows(selectedIndex).Cells(6).Value = textbox.Text

    End Sub

    ''' <summary>
    ''' The sex code in lblSex goes to column 7, which InsertToWord saves as sex.
    ''' </summary>
    Private Sub lblSex_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSex.TextChanged

        ' 如果行为空，不做任何动作
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim label As Label = sender

        DataGridView1.Rows(selectedIndex).Cells(7).Value = label.Text

    End Sub

    ''' <summary>
    ''' The title code in lblPosition goes to column 8, which InsertToWord saves as title.
    ''' </summary>
    Private Sub lblPosition_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPosition.TextChanged

        ' 如果行为空，不做任何动作
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim label As Label = sender

        DataGridView1.Rows(selectedIndex).Cells(8).Value = label.Text

    End Sub

    ''' <summary>
    ''' Free-text fields pass Nothing to SetSelectedCtrl, and each focus handler puts its field's
    ''' hint into the shared g_lblHint.
    ''' </summary>
    Private Sub txtAuthor_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.GotFocus

        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "姓名，必填。"

    End Sub

    Private Sub txtImpactFactor_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAge.GotFocus

        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "年龄,只能输入三位数字。"

    End Sub

    Private Sub txtTheYearsRollNumber_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSex.GotFocus

        ' Code fields pass the box and its code label to SetSelectedCtrl, then hand the box's Tag
        ' string and the shared g_tvCode tree to getNode.
        SetSelectedCtrl(txtSex, lblSex, False, g_tvCode)
        g_lblHint.Text = "性别，必填。"

        Dim type As String = txtSex.Tag

        getNode(type, g_tvCode, Nothing, False)

    End Sub

    Private Sub txtPublishedTime_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPosition.GotFocus

        SetSelectedCtrl(txtPosition, lblPosition, False, g_tvCode)
        g_lblHint.Text = "职务、职称，必填。"

        Dim type As String = txtPosition.Tag

        getNode(type, g_tvCode, Nothing, False)

    End Sub

    Private Sub txtRecUnit_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRecUnit.GotFocus

        ' Work unit uses getUnitNode instead and pairs with lblRecUnit, which has no TextChanged
        ' handler here, so its value is never written into the grid.
        SetSelectedCtrl(sender, lblRecUnit, False, g_tvCode)
        g_lblHint.Text = "工作单位。"

        Dim type As String = txtRecUnit.Tag

        getUnitNode(type, g_tvCode, Nothing, False)

    End Sub

    Private Sub txtQuoteTotal_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMobileNo.GotFocus

        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "手机号码。"

    End Sub

    ''' <summary>
    ''' Opens the entry box for a new unit name with an empty copy field, so an earlier entry does
    ''' not show again.
    ''' </summary>
    Private Sub workUnitEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles workUnitEdit.Click

        ' 显示输入单位名称、添加按钮和退出按钮: 控件“单位框”
        workUnitBox.Show()

        ' Unit输入框复制一份，将值设为空
        txtWorkUnitCopy.Text = ""

        ' "单位复制框"获得焦点
        txtWorkUnitCopy.Focus()

    End Sub

    ''' <summary>
    ''' Esc closes the box; Backspace closes it only when the field is already empty.
    ''' </summary>
    Private Sub txtWorkUnitCopy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWorkUnitCopy.KeyPress

        If e.KeyChar = Chr(Keys.Escape) Then '27 corresponds to the esc key 
            workUnitBox.Hide()
        ElseIf e.KeyChar = Chr(Keys.Back) And Len(txtWorkUnitCopy.Text) = 0 Then
            workUnitBox.Hide()
        End If

    End Sub

    ' 添加工作单位
    Private Sub workUnitAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles workUnitAdd.Click

        ' 获得"单位复制框"的值
        Dim text = txtWorkUnitCopy.Text

        ' An empty name is refused. A name equal to the current unit leaves the box open and
        ' changes nothing. Otherwise the name goes into txtRecUnit, whose TextChanged copies it to
        ' column 5, and the fixed value 9999 goes into lblRecUnit.
        Dim recUnit = txtRecUnit.Text

        ' 校验，输入内容为空，提示
        If IsEmpty(text) Then
            alertMsg("请输入单位名称或者退出选择已有的单位", "提示")
            Exit Sub
        End If

        ' 将"选择单位的内容"放到主窗体的"工作单位的输入框"，其他按钮都可不用，最后把"单位框"隐藏
        If Not text.Equals(recUnit) Then

            txtRecUnit.Text = text
            lblRecUnit.Text = "9999"

            workUnitBox.Hide()
        End If

    End Sub

    ' 退出选择单位
    Private Sub workUnitExit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles workUnitExit.Click

        ' Closes the entry box without touching txtRecUnit or the grid.
        workUnitBox.Hide()

    End Sub

End Class

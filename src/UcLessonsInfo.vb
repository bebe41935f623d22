' Edits a list of up to five lessons (name, teaching object, class hours) for the current document
' type. The lessons are kept both in the SQLite table tt_lesson_info and in a Word table found
' from a bookmark. init loads rows into DataGridView1, and the three text boxes edit whichever row
' selectedIndex points to. DataGridView1_CellClick, called with Nothing arguments, serves as the
' shared refresh that resyncs selectedIndex and the text boxes after every grid change. The
' expected order is Edit to unlock the panel, then Add, Del or MoveUp/MoveDown, then Save, which
' validates with Check, rewrites the database and the Word table in InsertToWord, and reloads
' through Cancel.
Imports System.Data.SQLite
Imports Microsoft.Office.Interop.Word

Public Class UcLessonsInfo
    Implements PeltaFen.IUserControl

    ''' <summary>
    ''' Row count from the last init, reported by GetRowsCount; it does not follow rows added or
    ''' deleted since the last load.
    ''' </summary>
    Private initRowsCount As Integer
    ''' <summary>
    ''' Grid row that the TextChanged handlers write into, so it must be valid whenever a text box
    ''' changes.
    ''' </summary>
    Private selectedIndex As Integer
    ''' <summary>
    ''' Highest serial handed out so far; Add increments it, and deleting a row does not lower it,
    ''' so with 2 loaded rows the next Add shows serial 3 even after a Del.
    ''' </summary>
    Private maxRowIndex As Integer
    Private serialNo As Integer
    Private insertFailed As Boolean

    ''' <summary>
    ''' Together these cover Word rows 3 through 7 (3 + 5 - 1) and columns 1 through 3, the block
    ''' that InsertToWord clears and fills.
    ''' </summary>
    Private tableMaxRowCount As Integer = 5 ' 表格最大行数
    Private tableMaxColCount As Integer = 3 ' 表格最大列数
    Private tableRowStart As Integer = 3  ' 表格开始行数

    Private table As Table
    Private range As BookMarksRange


    ''' <summary>
    ''' Builds only the designer controls and leaves table unset; only the bookmark overload locates
    ''' the Word table that InsertToWord writes into.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

    '函数重载，定义带参数的构造函数
    Public Sub New(ByVal bookMarkStart As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' 获得表格
        table = New BookMarksRange(bookMarkStart, Nothing).Table()

        ' Runs after the table is found, so the grid is loaded from the database before the panel
        ' is disabled until Edit.
        init()

        Me.Dock = DockStyle.Fill

        ' 默认应该是不可用
        SetEnable(False)
    End Sub

    Private Sub SetEnable(ByVal enable As Boolean)
        SetCtrlEnabled(TableLayoutPanel2, enable)
    End Sub

    '添加一行
    Public Function Add() As Boolean Implements PeltaFen.IUserControl.Add

        ' The new row gets the next serial in column 0 and an empty lesson name; the remaining
        ' cells stay empty.
        maxRowIndex = maxRowIndex + 1

        DataGridView1.Rows.Add(maxRowIndex, "")

        ' Makes the appended row current so that the refresh below points selectedIndex and the
        ' text boxes at it, ready for typing.
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)
        selectedIndex = DataGridView1.CurrentRow.Index

        DataGridView1_CellClick(Nothing, Nothing)

        Return True
    End Function

    Public Sub Cancel() Implements PeltaFen.IUserControl.Cancel
        ' 把原先DataGridView中的数据填充到界面中
        SetEnable(False)
        ' Reloading from the database discards every unsaved grid change, including added, deleted
        ' or moved rows.
        init()
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    Public Sub Del() Implements PeltaFen.IUserControl.Del
        ' Assumes a current cell exists; the refresh afterwards moves selectedIndex to whichever
        ' row becomes current, or clears the text boxes if none are left.
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentCell.RowIndex) ' 删除当前行
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    Public Sub Edit() Implements PeltaFen.IUserControl.Edit
        SetEnable(True)

        '设置可以编辑的状态
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()

        ' 如果表格中的行数为0，那么自动添加一行
        If DataGridView1.Rows.Count = 0 Then
            ' An empty grid gets one blank row straight away, and the state table is advanced as
            ' if Add had been clicked.
            _UCTables(_CurrentUCIndex).Add()
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).AddClick()
        End If
    End Sub

    Public Function GetRowsCount() As Integer Implements PeltaFen.IUserControl.GetRowsCount
        ' Returns the count from the last load rather than DataGridView1.Rows.Count.
        Return initRowsCount
    End Function

    Public Sub MoveDown() Implements PeltaFen.IUserControl.MoveDown
        Dim selectedRowIndex, i As Integer
        Dim temp As String

        selectedRowIndex = DataGridView1.CurrentCell.RowIndex
        ' The last row cannot move down.
        If selectedRowIndex = DataGridView1.RowCount - 1 Then Exit Sub

        ' Swaps every column, serial included, so the serial travels with its row; for example,
        ' moving row 1 down exchanges it with row 2.
        For i = 0 To DataGridView1.ColumnCount - 1
            temp = DataGridView1.CurrentRow.Cells(i).Value
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(selectedRowIndex + 1).Cells(i).Value
            DataGridView1.Rows(selectedRowIndex + 1).Cells(i).Value = temp
        Next

        DataGridView1.Rows(selectedRowIndex + 1).Selected = True
        ' The current cell follows the moved row, so the refresh keeps the text boxes on the same
        ' lesson.
        DataGridView1.CurrentCell = DataGridView1.Rows(selectedRowIndex + 1).Cells(0)

        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    Public Sub MoveUp() Implements PeltaFen.IUserControl.MoveUp
        Dim selectedRowIndex, i As Integer
        Dim temp As String

        selectedRowIndex = DataGridView1.CurrentCell.RowIndex
        ' The first row cannot move up.
        If selectedRowIndex = 0 Then Exit Sub

        For i = 0 To DataGridView1.ColumnCount - 1
            temp = DataGridView1.CurrentRow.Cells(i).Value
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(selectedRowIndex - 1).Cells(i).Value
            DataGridView1.Rows(selectedRowIndex - 1).Cells(i).Value = temp
        Next

        DataGridView1.Rows(selectedRowIndex - 1).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(selectedRowIndex - 1).Cells(0)

        DataGridView1_CellClick(Nothing, Nothing)

    End Sub

    Public Function Save() As Boolean Implements PeltaFen.IUserControl.Save
        If Check() Then
            ' 插入到Word中
            InsertToWord()
            ' A failed write to the database or Word keeps the edit state open so the user's rows
            ' are not lost by Cancel's reload.
            If insertFailed Then Return False

            ' 取消编辑状态
            Cancel()
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.Rows.Count > 0 Then
            ' Refresh calls pass no event args, and a grid can have rows but no current row, for
            ' example after Clear and reload; the first row is then made current.
            If DataGridView1.CurrentRow Is Nothing Then
                DataGridView1.Rows(0).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If

            ' selectedIndex is updated before the text boxes are assigned, because each assignment
            ' fires TextChanged, which writes back into row selectedIndex; doing it later would
            ' copy this row's values into the previously selected row.
            selectedIndex = DataGridView1.CurrentRow.Index
            serialNo = DataGridView1.Rows(selectedIndex).Cells(0).Value
            txtLessonName.Text = DataGridView1.Rows(selectedIndex).Cells(1).Value
            txtTeachObj.Text = DataGridView1.Rows(selectedIndex).Cells(2).Value
            txtClassHours.Text = DataGridView1.Rows(selectedIndex).Cells(3).Value
        Else
            txtLessonName.Text = ""
            txtTeachObj.Text = ""
            txtClassHours.Text = ""
        End If
    End Sub

    ' 检查所有字段
    Private Function Check() As Boolean
        Dim i As Integer
        Dim serialNo, lessonName As String

        ' More rows than the Word block holds (five) are refused before anything is written.
        If DataGridView1.Rows.Count > tableMaxRowCount Then
            MsgBox("最多只能填写" & tableMaxRowCount & "条。", MsgBoxStyle.OkOnly, "提示")
            Return False
        End If
        For i = 0 To DataGridView1.Rows.Count - 1
            serialNo = DataGridView1.Rows(i).Cells(0).Value
            lessonName = DataGridView1.Rows(i).Cells(1).Value
            ' The first row with an empty lesson name is made current and refreshed into the text
            ' boxes so the user lands on the field to fill.
            If IsEmpty(lessonName) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(1)
                MsgBox("序号" + serialNo + "的课程名称不能为空。", MsgBoxStyle.OkOnly, "提示")

                ' 把表格中当前选定行中的数据显示到界面上
                DataGridView1_CellClick(Nothing, Nothing)

                txtLessonName.Focus()

                Return False
            End If
        Next

        Return True
    End Function

    Private Sub init()
        ' 先删除所有行
        DataGridView1.Rows.Clear()

        ' Reset because the rows it pointed at have just been cleared.
        selectedIndex = 0

        Try
            ' On a failed connection the grid stays empty and the counters keep their old values;
            ' Finally still closes the connection.
            If False = doOpenConn() Then
                Return
            End If

            Dim sqlQuery = "SELECT * FROM 'tt_lesson_info' " & "WHERE type=@docType"
            Dim cmd As SQLiteCommand = New SQLiteCommand(sqlQuery, GetConn())

            ' 设置参数
            cmd.Parameters.Add(New SQLiteParameter("@docType", g_docType))

            Dim sqlDataReader = cmd.ExecuteReader()
            Dim attachId As String
            Dim hours As String
            Dim lessonName As String
            Dim teachObj As String
            While sqlDataReader.Read()
                attachId = sqlDataReader("id").ToString
                lessonName = sqlDataReader("lesson_name").ToString
                teachObj = sqlDataReader("teach_obj").ToString
                hours = sqlDataReader("class_hours").ToString

                ' Column 0 receives the stored id, which InsertToWord writes as 1, 2, 3 and so on,
                ' so after a save and reload the serials are consecutive again.
                DataGridView1.Rows.Add(attachId, lessonName, teachObj, hours)
            End While

            sqlDataReader.Close()

            DataGridView1_CellClick(Nothing, Nothing)

            initRowsCount = DataGridView1.Rows.Count
            ' Continues serial numbering after the loaded rows.
            maxRowIndex = DataGridView1.Rows.Count

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            CloseConn()
        End Try
    End Sub

    ' 插入到Word
    Private Sub InsertToWord()
        ' Reset on each call so Save sees only this attempt's outcome.
        insertFailed = False
        Try
            If True = doOpenConn() Then

                ' 先清空数据库原有的所有数据，因为自动保存的时候会保存前几个，然后会有重复
                Dim sql = "DELETE FROM tt_lesson_info WHERE type=@docType"
                Dim sqlPara = New SQLiteParameter("@docType", g_docType)
                Dim sqlCmd = New SQLiteCommand(sql, GetConn())

                ' 执行删除操作
                sqlCmd.Parameters.Add(sqlPara)
                sqlCmd.ExecuteNonQuery()

                Dim row, col As Integer

                ' 先清空表格原有的所有数据
                For row = tableRowStart To tableRowStart + tableMaxRowCount - 1
                    ' Clearing the whole 5x3 block ensures that rows deleted from the grid do not
                    ' remain in the document.
                    For col = 1 To tableMaxColCount
                        table.Cell(row, col).Range.Text = ""
                    Next
                Next

                ' 再重新插入数据库和表格
                sql = "insert into tt_lesson_info(id, lesson_name, teach_obj, class_hours, type) VALUES (@id, @lesson_name, @teach_obj, @class_hours, @type)"
                Dim selectedDataGridView = DataGridView1
                Dim count As Integer = selectedDataGridView.Rows.Count
                sqlCmd = New SQLiteCommand(sql, GetConn())

                Dim i As Integer
                Dim hours As String
                Dim lessonName As String
                Dim teachObj As String

                For i = 0 To count - 1
                    lessonName = DataGridView1.Rows(i).Cells(1).Value
                    teachObj = DataGridView1.Rows(i).Cells(2).Value
                    hours = DataGridView1.Rows(i).Cells(3).Value

                    ' The id is the row's position plus one, not the serial shown in column 0.
                    sqlCmd.Parameters.Add(New SQLiteParameter("@id", i + 1))
                    sqlCmd.Parameters.Add(New SQLiteParameter("@lesson_name", lessonName))
                    sqlCmd.Parameters.Add(New SQLiteParameter("@teach_obj", teachObj))
                    sqlCmd.Parameters.Add(New SQLiteParameter("@class_hours", hours))
                    sqlCmd.Parameters.Add(New SQLiteParameter("@type", g_docType))

                    sqlCmd.ExecuteNonQuery()

                    ' Grid row i maps to Word row 3 + i, so row 0 goes to Word row 3 and row 4 to
                    ' Word row 7; grid columns 1 to 3 map to Word columns 1 to 3.
                    table.Cell(tableRowStart + i, 1).Range.Text = lessonName
                    table.Cell(tableRowStart + i, 2).Range.Text = teachObj
                    table.Cell(tableRowStart + i, 3).Range.Text = hours

                Next

                CloseConn()
            End If

        Catch ex As Exception
            ' Save reads this flag and returns False without leaving edit mode.
            insertFailed = True
            MsgBox("UcLessonsInfo-insertWord" + ex.Message)
        End Try
    End Sub

    '当TextChanged事件发生时，更新DataGridView中的值
    Private Sub txtLessonName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLessonName.TextChanged
        ' Without rows, selectedIndex has no row to write into.
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        Else
            ' sender is always the text box that raised the event, so the cast picks up its
            ' current text.
            Dim txtBox As TextBoxEx = CType(sender, TextBoxEx)
            DataGridView1.Rows(selectedIndex).Cells(1).Value = txtBox.Text
        End If
    End Sub

    '当TextChanged事件发生时，更新DataGridView中的值
    Private Sub txtTeachObj_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTeachObj.TextChanged

        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        Else
            ' Teaching object is stored in grid column 2.
            Dim txtBox As TextBoxEx = CType(sender, TextBoxEx)
            DataGridView1.Rows(selectedIndex).Cells(2).Value = txtBox.Text
        End If

    End Sub

    '当TextChanged事件发生时，更新DataGridView中的值
    Private Sub txtClassHours_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClassHours.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        Else
            ' Class hours are stored as text in grid column 3.
            Dim txtBox As TextBoxEx = CType(sender, TextBoxEx)
            DataGridView1.Rows(selectedIndex).Cells(3).Value = txtBox.Text
        End If
    End Sub

    ''' <summary>
    ''' On focus, each field puts its own hint into the shared hint label.
    ''' </summary>
    Private Sub txtLessonName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLessonName.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "课程名称。"
    End Sub

    Private Sub txtTeachObj_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTeachObj.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "授课对象。"
    End Sub

    Private Sub txtClassHours_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClassHours.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "总课时数。"
    End Sub

End Class

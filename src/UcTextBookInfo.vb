' Edits a list of textbook records for the current g_docType: rows load from the SQLite table
' tt_text_book_info into DataGridView1, are edited through text boxes and labels, and on save are
' written back to the database and into a table in the Word document. The grid is the only
' in-memory store. DataGridView1_CellClick copies the current row into the inputs, and each
' TextChanged handler copies an input back into row selectedIndex. Save runs Check, then
' InsertToWord, then Cancel, which disables the inputs and reloads from the database. Edit enables
' the inputs and updates the shared _UCStateTables entry for this control.
Imports System.Data.SQLite
Imports Microsoft.Office.Interop.Word

Public Class UcTextBookInfo
    Implements IUserControl

    ''' <summary>
    ''' Row count as of the last load; GetRowsCount returns it, and Add and Del do not change it.
    ''' </summary>
    Private initRowsCount As Integer '初始化时的条数
    ''' <summary>
    ''' Grid row that every TextChanged handler writes into; it must point at the row whose values
    ''' the inputs show.
    ''' </summary>
    Private selectedIndex As Integer '选中的行
    ''' <summary>
    ''' Last serial handed out by Add. After a load it equals the row count, so with 3 loaded rows
    ''' the next added row gets 4. Deleting rows does not lower it.
    ''' </summary>
    Private maxRowIndex As Integer '最大的序号
    ''' <summary>
    ''' Column 0 value of the current row, refreshed in DataGridView1_CellClick.
    ''' </summary>
    Private serialNo As Integer   '流水号

    ''' <summary>
    ''' Word layout: grid rows map to Word rows tableRowStart..tableRowStart+tableMaxRowCount-1
    ''' (13..17), columns 1..tableMaxColCount (1..5). Check caps the grid at tableMaxRowCount so
    ''' every row has a Word row.
    ''' </summary>
    Private tableMaxRowCount As Integer = 5
    Private tableMaxColCount As Integer = 5
    Private tableRowStart As Integer = 13
    Private wordTable As Table
    ''' <summary>
    ''' Reset at the start of InsertToWord and cleared on any exception there; Save reads it because
    ''' InsertToWord returns nothing.
    ''' </summary>
    Private insertOk As Boolean = True

    Private markRange As BookMarksRange


    ''' <summary>
    ''' Designer constructor: it neither resolves wordTable nor loads rows; only the bookmark
    ''' constructor does both.
    ''' </summary>
    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
    End Sub

    ''' <summary>
    '''  用于模式化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal bookMarkStart As String)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        wordTable = New BookMarksRange(bookMarkStart, Nothing).Table()

        ' wordTable is resolved before loading. init fills the grid and then the inputs; the
        ' inputs' TextChanged handlers write the same values back into the selected row.
        init()
        '使用户控件始终占满
        Me.Dock = DockStyle.Fill
        ' The control starts read-only until Edit enables the input panel.
        SetEnable(False)
    End Sub

    Private Sub SetEnable(ByVal enable As Boolean)
        ' Enables or disables every control inside TableLayoutPanel2 in one call.
        SetCtrlEnabled(TableLayoutPanel2, enable)
    End Sub

    ''' <summary>
    ''' 点击增加时的事件，进行添加内容
    ''' </summary>
    ''' <remarks></remarks>
    Public Function Add() As Boolean Implements IUserControl.Add
        ' The new serial goes into column 0 and the name column starts as an empty string; the
        ' other columns stay unset.
        maxRowIndex += 1
        '在table中添加一行
        DataGridView1.Rows.Add(maxRowIndex, "")

        '默认选中新加入的一行
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)
        ' DataGridView1_CellClick then loads this new row's values, so the inputs show blank, and
        ' later typing lands in the new row.
        selectedIndex = DataGridView1.CurrentRow.Index
        '清空所有的输入数据
        DataGridView1_CellClick(Nothing, Nothing)
        Return True
    End Function

    Public Sub Cancel() Implements IUserControl.Cancel
        ' Discards unsaved grid changes by reloading from the database rather than undoing them
        ' one by one.
        SetEnable(False)
        init()
        '清空所有的输入数据
        DataGridView1_CellClick(Nothing, Nothing)

    End Sub

    Public Sub Del() Implements IUserControl.Del
        ' The row is removed only from the grid; the database and Word are untouched until Save.
        DataGridView1.Rows.RemoveAt(CInt(DataGridView1.CurrentCell.RowIndex))
        '清空所有的输入数据
        DataGridView1_CellClick(Nothing, Nothing)

    End Sub

    Public Sub Edit() Implements IUserControl.Edit
        SetEnable(True)
        ' Moves this control's state to the edit state.
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()
        ' An empty grid would leave the inputs with no row to write to, so a first row is added
        ' through this control's entry in _UCTables and the state is switched to the add state.
        If DataGridView1.Rows.Count = 0 Then
            _UCTables(_CurrentUCIndex).Add()
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).AddClick()
        End If
    End Sub

    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        ' Returns the count from the last load, not the live grid count.
        Return initRowsCount
    End Function

    Public Sub MoveDown() Implements IUserControl.MoveDown
        Dim curRow As Integer
        curRow = DataGridView1.CurrentCell.RowIndex

        ' The last row has no row below it to swap with.
        If curRow = DataGridView1.RowCount - 1 Then  '最后一行
            Exit Sub
        End If

        Dim o As String
        ' Swaps all cell values, column 0 serial included, with the next row. Example: with
        ' serials 1,2,3 and index 0 current, index 0 then holds row 2's values and index 1 holds
        ' row 1's.
        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            o = DataGridView1.CurrentRow.Cells(i).Value()
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(curRow + 1).Cells(i).Value()
            DataGridView1.Rows(curRow + 1).Cells(i).Value = o
        Next

        DataGridView1.Rows(curRow + 1).Selected = True
        ' The current cell follows the moved content, so the same record stays selected and the
        ' inputs are reloaded from it.
        DataGridView1.CurrentCell = DataGridView1.Rows(curRow + 1).Cells(0)

        DataGridView1_CellClick(Nothing, Nothing)

    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp
        Dim curRow As Integer
        curRow = DataGridView1.CurrentCell.RowIndex

        ' The first row has no row above it to swap with.
        If curRow = 0 Then '第一行
            Exit Sub
        End If

        Dim o As String
        ' Mirror of MoveDown: every cell value, serial included, is swapped with the row above.
        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            o = DataGridView1.CurrentRow.Cells(i).Value()
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(curRow - 1).Cells(i).Value()
            DataGridView1.Rows(curRow - 1).Cells(i).Value = o
        Next

        DataGridView1.Rows(curRow - 1).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(curRow - 1).Cells(0)

        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    Public Function Save() As Boolean Implements IUserControl.Save

        Dim result As Boolean
        ' Validation runs before anything is written, so a failed check leaves the database and
        ' Word as they were.
        result = Check()
        If result = False Then
            Return False
        End If

        InsertToWord()
        If Not insertOk Then
            Return False
        End If

        ' The reload shows the stored rows, with ids renumbered 1..n by InsertToWord, and returns
        ' the panel to read-only.
        Cancel()

        Return True
    End Function
#Region "DataGridView用户操作"
    ''' <summary>
    ''' Often called from code with Nothing arguments; it never reads e and always works from the
    ''' grid's current row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick


        '用户可在初始表data中删除所有行，也可以新增行再删除。在所有行全部删除的情况下，如果没有下面这句自动选中第一行的代码，那么用户点击文本框，是不会在所有行为空的表data中出现新增行的
        If DataGridView1.Rows.Count > 0 Then
            ' With no current row, row 0 is made current so there is a row to read and write.
            If DataGridView1.CurrentRow Is Nothing Then
                DataGridView1.Rows(0).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If

            ' selectedIndex is set before any input changes, so the TextChanged handlers fired by
            ' the assignments below write back into this same row.
            selectedIndex = DataGridView1.CurrentRow.Index
            serialNo = CInt(DataGridView1.Rows(selectedIndex).Cells(0).Value)
            ' Columns 2 and 3 hold the display names and feed the text boxes; columns 6 and 7 hold
            ' the stored codes and feed the labels.
            txtTextBookName.Text = DataGridView1.Rows(selectedIndex).Cells(1).Value
            txtIsEditor.Text = DataGridView1.Rows(selectedIndex).Cells(2).Value
            txtIsNationalTextBook.Text = DataGridView1.Rows(selectedIndex).Cells(3).Value
            txtPublisher.Text = DataGridView1.Rows(selectedIndex).Cells(4).Value
            txtPublishDate.Text = DataGridView1.Rows(selectedIndex).Cells(5).Value
            lblIsEditor.Text = DataGridView1.Rows(selectedIndex).Cells(6).Value
            lblIsNationalTextBook.Text = DataGridView1.Rows(selectedIndex).Cells(7).Value
        Else
            ' Clearing the inputs fires their TextChanged handlers, which exit at once because the
            ' grid has no rows.
            txtTextBookName.Text = ""
            txtIsEditor.Text = ""
            txtIsNationalTextBook.Text = ""
            txtPublisher.Text = ""
            txtPublishDate.Text = ""
            lblIsEditor.Text = ""
            lblIsNationalTextBook.Text = ""
        End If

    End Sub
#End Region

#Region "public functions"

    Private Function Check() As Boolean
        '提示输入错误信息  
        Dim s, s2, s3, s4 As String
        ' The limit equals the Word table's row capacity. Example: with tableMaxRowCount 5, a
        ' sixth row fails before any row check.
        If DataGridView1.Rows.Count > tableMaxRowCount Then
            MsgBox("最多只能填写" & tableMaxRowCount & "条。", MsgBoxStyle.OkOnly, "提示")
            Return False
        End If
        ' Rows are checked in order and the first failure stops the check. The failing cell is
        ' made current, the inputs are reloaded from it, and the matching input gets focus. Name
        ' and publisher are not checked.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1 - 0
            s = DataGridView1.Rows(i).Cells(0).Value
            s2 = DataGridView1.Rows(i).Cells(2).Value
            s3 = DataGridView1.Rows(i).Cells(3).Value
            s4 = DataGridView1.Rows(i).Cells(5).Value

            '非空检测
            If IsEmpty(s2) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(2)
                MsgBox("序号" & s & "的是否主编 不能为空。", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtIsEditor.Focus()
                Return False
            End If
            '非空检测
            If IsEmpty(s3) Then
                DataGridView1.Rows(i).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(3)
                MsgBox("序号" & s & "的是否国家规划教材 不能为空。", MsgBoxStyle.OkOnly, "提示")
                DataGridView1_CellClick(Nothing, Nothing)
                txtIsNationalTextBook.Focus()
                Return False
            End If

            ' The publish date may be left empty, but if it is filled in it must pass IsDate.
            If Not IsEmpty(s4) Then ' 可为空，但是如果填写则格式需正确
                '时间格式不正确提示
                If Not IsDate(s4) Then
                    DataGridView1.Rows(i).Selected = True
                    DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(5)
                    MsgBox("序号" & s & "的出版时间 格式错误。", MsgBoxStyle.OkOnly, "提示")
                    DataGridView1_CellClick(Nothing, Nothing)
                    txtPublishDate.Focus()
                    Return False
                End If
            End If

        Next

        Return True
    End Function

    Private Sub init()
        Dim cmd As SQLiteCommand
        Dim str_sql As String
        Dim reader As SQLiteDataReader

        Dim id As String
        Dim text_book_name As String
        Dim is_editor, is_nationalTextBook As String
        Dim publisher As String
        Dim publish_date As String
        Dim isEditor, isNational As String


        'init
        DataGridView1.Rows.Clear()
        ' Reset with the grid so the TextChanged handlers never aim at a row that was just
        ' removed.
        selectedIndex = 0

        Try
            '打开数据库
            If DBHelper.doOpenConn Then
                ' Returns every stored column plus the display names, looked up in CODE under tag
                ' 'yesOrNo', for the two coded columns, limited to the current g_docType. A code
                ' with no match reads back as an empty string through ToString.
                str_sql = "SELECT *, (SELECT c.NAME FROM CODE c WHERE c.CODE=isEditor AND c.Tag= 'yesOrNo') AS is_editor, (SELECT c.NAME FROM CODE c WHERE c.CODE=isNational_text_book AND c.Tag= 'yesOrNo') AS is_nationalTextBook FROM 'tt_text_book_info'" & _
                    " WHERE type=@docType"

                cmd = New System.Data.SQLite.SQLiteCommand(str_sql, DBHelper.GetConn)
                cmd.Parameters.Add(New SQLiteParameter("@docType", g_docType))
                reader = cmd.ExecuteReader()

                While reader.Read()
                    id = reader("id").ToString()
                    text_book_name = reader("text_book_name").ToString()
                    is_editor = reader("is_editor").ToString()
                    is_nationalTextBook = reader("is_nationalTextBook").ToString()
                    publisher = reader("publisher").ToString()
                    publish_date = reader("publish_date").ToString()
                    isEditor = reader("isEditor").ToString()
                    isNational = reader("isNational_text_book").ToString()
                    ' The argument order defines the grid's column layout, which every other
                    ' method indexes by number.
                    DataGridView1.Rows.Add(id, text_book_name, is_editor, is_nationalTextBook, publisher, publish_date, isEditor, isNational)
                End While
                reader.Close()

                '默认选中第一条
                DataGridView1_CellClick(Nothing, Nothing)
                ' Both counts are set only when the connection opened; otherwise the grid stays
                ' empty and the old counts remain.
                initRowsCount = DataGridView1.Rows.Count
                maxRowIndex = DataGridView1.Rows.Count
            End If

        Catch ex As Exception
            ' Load errors are only shown to the user, and the connection is closed in every case.
            MsgBox(ex.Message)
        Finally
            DBHelper.CloseConn()
        End Try
    End Sub

    ''' <summary>
    ''' 将form中的数据插入到word中
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InsertToWord()

        Dim trans As SQLiteTransaction = Nothing
        ' Cleared only on an exception, so a connection that fails to open still counts as
        ' success.
        insertOk = True
        Try
            ' ''打开数据库
            If DBHelper.doOpenConn Then
                ' The delete and all the inserts share one transaction, so a failure rolls back to
                ' the rows stored before.
                trans = DBHelper.GetConn.BeginTransaction()

                'word
                '先清空原数据
                Dim sqlcmd As SQLiteCommand
                Dim str_sql As String
                ' The save is a full replace: every stored row for this doc type is deleted, then
                ' the whole grid is inserted.
                str_sql = "DELETE FROM tt_text_book_info" & _
                    " WHERE type=@docType"
                Dim sqlParameter = New SQLiteParameter("@docType", g_docType)
                sqlcmd = New System.Data.SQLite.SQLiteCommand(str_sql, DBHelper.GetConn)
                sqlcmd.Parameters.Add(sqlParameter)
                sqlcmd.ExecuteNonQuery()

                Dim i, j As Integer
                ' Blanks the whole Word area first, so Word rows beyond the grid's row count end
                ' up empty.
                For i = tableRowStart To tableRowStart + tableMaxRowCount - 1
                    For j = 1 To tableMaxColCount
                        wordTable.Cell(i, j).Range.Text = ""
                    Next
                Next


                Dim rowCount As Integer
                Dim sql As String
                Dim dgv As DataGridView
                dgv = DataGridView1
                rowCount = dgv.Rows.Count
                sql = "insert into tt_text_book_info(id, text_book_name, isEditor, isNational_text_book, publisher, publish_date, type) VALUES (@id, @text_book_name, @isEditor, @isNational_text_book, @publisher, @publish_date, @type)"
                Dim cmd As SQLiteCommand
                cmd = New SQLiteCommand(sql, DBHelper.GetConn)
                For i = 0 To rowCount - 1
                    Dim text_book_name As String
                    Dim is_editor, is_national_textbook As String
                    Dim publisher As String
                    Dim publish_date As String
                    Dim isEditor, isNational As String

                    text_book_name = DataGridView1.Rows(i).Cells(1).Value
                    is_editor = DataGridView1.Rows(i).Cells(2).Value
                    is_national_textbook = DataGridView1.Rows(i).Cells(3).Value
                    publisher = DataGridView1.Rows(i).Cells(4).Value
                    publish_date = DataGridView1.Rows(i).Cells(5).Value
                    isEditor = DataGridView1.Rows(i).Cells(6).Value
                    isNational = DataGridView1.Rows(i).Cells(7).Value

                    ' Ids are renumbered from grid order rather than taken from column 0. Example:
                    ' grid serials 1,4,2 are stored as 1,2,3.
                    cmd.Parameters.Add(New SQLiteParameter("@id", i + 1))
                    cmd.Parameters.Add(New SQLiteParameter("@text_book_name", text_book_name))
                    ' The database receives the codes from columns 6 and 7, while Word receives
                    ' the display names from columns 2 and 3.
                    cmd.Parameters.Add(New SQLiteParameter("@isEditor", isEditor))
                    cmd.Parameters.Add(New SQLiteParameter("@isNational_text_book", isNational))
                    cmd.Parameters.Add(New SQLiteParameter("@publisher", publisher))
                    cmd.Parameters.Add(New SQLiteParameter("@publish_date", publish_date))
                    cmd.Parameters.Add(New SQLiteParameter("@type", g_docType))
                    cmd.ExecuteNonQuery()
                    ' Grid row i goes to Word row tableRowStart+i, so row 0 goes to row 13; the
                    ' Check limit keeps i within 13..17.
                    wordTable.Cell(tableRowStart + i, 1).Range.Text = CStr(text_book_name)
                    wordTable.Cell(tableRowStart + i, 2).Range.Text = CStr(is_editor)
                    wordTable.Cell(tableRowStart + i, 3).Range.Text = CStr(is_national_textbook)
                    wordTable.Cell(tableRowStart + i, 4).Range.Text = CStr(publisher)
                    wordTable.Cell(tableRowStart + i, 5).Range.Text = CStr(publish_date)
                Next
                trans.Commit()
                ' Cleared after the commit so the handler below cannot roll back a committed
                ' transaction.
                trans = Nothing
                DBHelper.CloseConn()
            End If

        Catch ex As Exception
            insertOk = False
            ' Rolls back only when a transaction was started and not yet committed.
            If trans IsNot Nothing Then trans.Rollback()
            MsgBox("UcTextBookInfo-insert" & ex.Message)
        End Try


    End Sub

#End Region

#Region "TextBox事件"
    Private Sub txtTextBookName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTextBookName.TextChanged
        ' Each handler writes its input into one column of row selectedIndex: name 1, is-editor 2,
        ' national 3, publisher 4, date 5. The guard covers an empty grid, where selectedIndex
        ' would point at no row.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim txt As TextBoxEx = CType(sender, TextBoxEx)  '将sender转换为TextBox控件类型
        DataGridView1.Rows(selectedIndex).Cells(1).Value = txt.Text
    End Sub

    Private Sub txtIsEditor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIsEditor.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim txt As TextBoxEx = CType(sender, TextBoxEx)  '将sender转换为TextBox控件类型
        DataGridView1.Rows(selectedIndex).Cells(2).Value = txt.Text
    End Sub

    Private Sub txtIsNationalTextBook_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIsNationalTextBook.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim txt As TextBoxEx = CType(sender, TextBoxEx)  '将sender转换为TextBox控件类型
        DataGridView1.Rows(selectedIndex).Cells(3).Value = txt.Text
    End Sub

    Private Sub txtPublisher_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPublisher.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim txt As TextBoxEx = CType(sender, TextBoxEx)  '将sender转换为TextBox控件类型
        DataGridView1.Rows(selectedIndex).Cells(4).Value = txt.Text
    End Sub

    Private Sub txtPublishDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPublishDate.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim txt As TextBoxEx = CType(sender, TextBoxEx)  '将sender转换为TextBox控件类型
        DataGridView1.Rows(selectedIndex).Cells(5).Value = txt.Text
    End Sub

    ''' <summary>
    ''' The labels carry the code values, columns 6 and 7, which InsertToWord stores in the
    ''' database.
    ''' </summary>
    Private Sub lblIsEditor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblIsEditor.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim txt As Label = CType(sender, Label)  '将sender转换为Label控件类型
        DataGridView1.Rows(selectedIndex).Cells(6).Value = txt.Text
    End Sub
    Private Sub lblIsNationalTextBook_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblIsNationalTextBook.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim txt As Label = CType(sender, Label)  '将sender转换为Label控件类型
        DataGridView1.Rows(selectedIndex).Cells(7).Value = txt.Text
    End Sub

#End Region

#Region "TextBox的 GotFocus 事件"
    Private Sub txtTextBookName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTextBookName.GotFocus
        ' Free-text fields pass no text box or label pair; only the two coded fields below pass
        ' one.
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "教材名称。"
    End Sub

    Private Sub txtIsEditor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIsEditor.GotFocus
        SetSelectedCtrl(txtIsEditor, lblIsEditor, False, g_tvCode)
        g_lblHint.Text = "是否主编。"

        Dim codeTag As String

        codeTag = Me.txtIsEditor.Tag
        ' The box's Tag is the lookup key passed to getNode together with g_tvCode.
        getNode(codeTag, g_tvCode, Nothing, False)
    End Sub
    Private Sub txtIsNationalTextBook_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIsNationalTextBook.GotFocus
        SetSelectedCtrl(txtIsNationalTextBook, lblIsNationalTextBook, False, g_tvCode)
        g_lblHint.Text = "是否国家规划教材。"

        Dim codeTag As String

        codeTag = Me.txtIsNationalTextBook.Tag
        getNode(codeTag, g_tvCode, Nothing, False)
    End Sub

    Private Sub txtPublisher_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPublisher.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "出版社。"
    End Sub

    Private Sub txtPublishDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPublishDate.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' Check tests the date only with IsDate, so any other format IsDate accepts also passes.
        g_lblHint.Text = "按""年月日（YYYY-MM-DD）""格式填写，如果不清楚具体日期，请将""日（DD）""填写为""01""。"
    End Sub
#End Region

End Class

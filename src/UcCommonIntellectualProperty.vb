' Edits a list of intellectual-property records that live in one or more Word tables inside a
' bookmark-bounded range. init reads each table from row tableRowStart into DataGridView1 and
' skips rows whose first cell is empty. The selected grid row is shown in the text boxes, and each
' box's TextChanged handler writes back into its own column of the row at selectedIndex, so
' selectedIndex must always point at the displayed row. Save validates the rows, rebuilds the Word
' tables from the grid, then Cancel disables editing and reloads the grid from the document.
Imports Word = Microsoft.Office.Interop.Word

Public Class UcCommonIntellectualProperty
    Implements IUserControl

#Region "变量定义"
    ''' <summary>
    ''' Grid row that every TextChanged handler writes into; CellClick sets it from CurrentRow, and
    ''' init or an empty grid resets it to 0.
    ''' </summary>
    Dim selectedIndex As Integer
    ''' <summary>
    ''' Number of rows read from Word by the last init; GetRowsCount returns it, and unsaved adds or
    ''' deletes do not change it.
    ''' </summary>
    Dim initRowsCount As Integer
    ''' <summary>
    ''' Last sequence number handed out in column 0; Add increments it before use, so after init
    ''' reads 3 rows the next added row is numbered 4, and Del never lowers it.
    ''' </summary>
    Dim maxRowIndex As Integer
    ''' <summary>
    ''' Data rows per Word table, used both to number rows when reading and to split the grid across
    ''' tables when writing.
    ''' </summary>
    Dim tableMaxRowCount As Integer = 10
    ''' <summary>
    ''' First 1-based Word table row holding data; rows above it are neither read nor written.
    ''' </summary>
    Dim tableRowStart As Integer = 2
    ''' <summary>
    ''' Region whose Tables are read and rewritten; only the bookmark constructor assigns it, so
    ''' with the parameterless constructor init's first access to range.Tables throws, the Catch
    ''' swallows it and the grid stays empty.
    ''' </summary>
    Dim range As BookMarksRange
#End Region

#Region "构造函数"
    ''' <summary>
    ''' 知识产权（无需忆象）
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.White
        ' White selection background with black text makes a selected row look like an unselected
        ' one.
        DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black
        ' init runs after InitializeComponent because it fills DataGridView1 and, through
        ' CellClick, the text boxes.
        init()
        Me.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' The two bookmark names define range; warrant True changes the number field's label, and
    ''' txtWarrant_Click later shows that label text as the hint.
    ''' </summary>
    Public Sub New(ByRef bookMarkStart As String, ByRef bookMarkEnd As String, Optional ByVal warrant As Boolean = False)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.White
        DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black
        ' range has to exist before init, which reads its tables.
        range = New BookMarksRange(bookMarkStart, bookMarkEnd)
        If warrant Then lblWarrant.Text = "授权或申请号"
        init()
        Me.Dock = DockStyle.Fill
    End Sub

#End Region
    ''' <summary>
    ''' Enables only TextBoxes placed directly in TableLayoutPanel2 and records the edit state in
    ''' the shared _UCStateTables slot at _CurrentUCIndex. With an empty grid it also calls Add on
    ''' the _UCTables entry at that index and records the add state, so the boxes have a row to
    ''' write into.
    ''' </summary>
    Public Sub Edit() Implements IUserControl.Edit
        For Each control As Control In TableLayoutPanel2.Controls
            If TypeOf control Is TextBox Then
                control.Enabled = True
            End If
        Next
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick
        If DataGridView1.Rows.Count = 0 Then
            _UCTables(_CurrentUCIndex).Add()
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).AddClick
        End If
    End Sub

    ''' <summary>
    ''' Visits rows in order, selecting each and calling CellClick so the boxes show that row; the
    ''' first failing row gets a message, its box gets focus and False is returned with that row
    ''' still selected. Type (column 1) and country (column 4) are required; the date in column 7
    ''' may be empty, otherwise it must pass IsDate.
    ''' </summary>
    Private Function Check() As Boolean
        Dim code, type, Country As String
        For index As Integer = 0 To DataGridView1.Rows.Count - 1
            code = DataGridView1.Rows(index).Cells(0).Value
            type = DataGridView1.Rows(index).Cells(1).Value
            Country = DataGridView1.Rows(index).Cells(4).Value
            DataGridView1.Rows(index).Selected = True
            DataGridView1.CurrentCell = DataGridView1.Rows(index).Cells(0)
            DataGridView1_CellClick(Nothing, Nothing)
            If IsEmpty(type) Then MsgBox("序号" + code + "的知识产权类别不能为空", , "提示") : txtType.Focus() : Return False
            If IsEmpty(Country) Then MsgBox("序号" + code + "的国家（地区）不能为空", , "提示") : txtCountry.Focus() : Return False
            ' selectedIndex was just set by CellClick to the current row, so this reads the same
            ' row as index.
            Dim WarrantDate = DataGridView1.Rows(selectedIndex).Cells(7).Value
            If Not IsEmpty(WarrantDate) Then
                If Not IsDate(WarrantDate) Then MsgBox("序号" + code + "的授权日期 格式不正确 如：2014-01-01", , "提示") : txtWarrantDate.Focus() : Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Writes to Word only when Check passes; Cancel then disables the boxes and re-reads the
    ''' document, so the grid shows what was written.
    ''' </summary>
    Public Function Save() As Boolean Implements IUserControl.Save
        If Check() Then
            InsertToWord()
            Cancel()
            Return True
        End If
        Return False
    End Function

    Private Sub InsertToWord()
        ' Data cells of the first table are blanked before range.Delete and range.CopyAndPaste
        ' run.
        Dim tableTemplate As Word.Table = Me.range.Tables.Item(1)
        For rowIndex As Integer = tableRowStart To tableTemplate.Rows.Count
            For columnIndex As Integer = 1 To tableTemplate.Columns.Count
                tableTemplate.Rows.Item(rowIndex).Cells.Item(columnIndex).Range.Text = ""
            Next
        Next
        ' Extra tables beyond the first: with 10 rows per table, 10 grid rows give (10-1)\10 = 0,
        ' 11 give 1, 25 give 2; an empty grid gives (0-1)\10 = 0 because integer division
        ' truncates toward zero.
        Dim pages As Integer = (DataGridView1.RowCount - 1) \ tableMaxRowCount
        range.Delete()
        range.CopyAndPaste(pages)
        ' Table i, counted from 0, receives grid rows i*10 through i*10+9.
        For i As Integer = 0 To pages
            insertFromWindowToWord(i, DataGridView1)
        Next
    End Sub

    ''' <summary>
    ''' Word row r of table i takes grid row r - tableRowStart + i*tableMaxRowCount. With 12 grid
    ''' rows and i = 1, rows 2 and 3 take grid rows 10 and 11; at row 4 the test gives 4-2+1+10 = 13
    ''' &gt; 12 and the method returns.
    ''' </summary>
    Private Sub insertFromWindowToWord(ByVal i As Integer, ByRef dv As DataGridView)
        Dim tableTemplate As Word.Table = Me.range.Tables.Item(i + 1)
        For rowIndex As Integer = tableRowStart To tableTemplate.Rows.Count
            If (rowIndex - tableRowStart + 1 + i * tableMaxRowCount > dv.RowCount) Then
                Exit Sub
            End If
            ' Word column c takes grid cell c, so grid column 0, the sequence number, is never
            ' written to the document.
            For columnIndex As Integer = 1 To tableTemplate.Columns.Count
                tableTemplate.Cell(rowIndex, columnIndex).Range.Text = dv.Rows(rowIndex - tableRowStart + i * tableMaxRowCount).Cells(columnIndex).Value
            Next
        Next
    End Sub

    ''' <summary>
    ''' Discards unsaved grid edits: the boxes are disabled and init rebuilds the grid from the Word
    ''' tables.
    ''' </summary>
    Public Sub Cancel() Implements IUserControl.Cancel
        For Each control As Control In TableLayoutPanel2.Controls
            If TypeOf control Is TextBox Then
                control.Enabled = False
            End If
        Next
        init()
    End Sub

    ''' <summary>
    ''' Appends a row numbered with the incremented maxRowIndex, makes the last visible row current,
    ''' and loads it through CellClick so typing goes into the new row.
    ''' </summary>
    Public Function Add() As Boolean Implements IUserControl.Add
        maxRowIndex += 1
        DataGridView1.Rows.Add(maxRowIndex, "")
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)
        selectedIndex = DataGridView1.CurrentRow.Index
        DataGridView1_CellClick(Nothing, Nothing)
        Return True
    End Function

    ''' <summary>
    ''' Removes the row at selectedIndex, then follows the grid's new CurrentRow; when no rows
    ''' remain, CellClick clears the boxes and resets selectedIndex. Remaining rows keep their
    ''' column 0 numbers.
    ''' </summary>
    Public Sub Del() Implements IUserControl.Del
        DataGridView1.Rows.Remove(DataGridView1.Rows(selectedIndex))
        If DataGridView1.Rows.Count > 0 Then
            selectedIndex = DataGridView1.CurrentRow.Index
        End If
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Swaps all eleven cells of the two rows, the column 0 number included, so the number travels
    ''' with its record. Selection then moves to moveIndex and CellClick reloads the boxes, so the
    ''' moved record stays on screen.
    ''' </summary>
    Private Sub MoveRow(ByVal currentIndex As Integer, ByVal moveIndex As Integer)
        Dim code_0, type_0, type_code_0, name_0, Country_0, Country_code_0, warrant_0, warrant_date_0, number_0, obligee_0, inventor_0 As String
        Dim code_1, type_1, type_code_1, name_1, Country_1, Country_code_1, warrant_1, warrant_date_1, number_1, obligee_1, inventor_1 As String

        code_0 = DataGridView1.Rows(currentIndex).Cells(0).Value
        type_0 = DataGridView1.Rows(currentIndex).Cells(1).Value
        type_code_0 = DataGridView1.Rows(currentIndex).Cells(2).Value
        name_0 = DataGridView1.Rows(currentIndex).Cells(3).Value
        Country_0 = DataGridView1.Rows(currentIndex).Cells(4).Value
        Country_code_0 = DataGridView1.Rows(currentIndex).Cells(5).Value
        warrant_0 = DataGridView1.Rows(currentIndex).Cells(6).Value
        warrant_date_0 = DataGridView1.Rows(currentIndex).Cells(7).Value
        number_0 = DataGridView1.Rows(currentIndex).Cells(8).Value
        obligee_0 = DataGridView1.Rows(currentIndex).Cells(9).Value
        inventor_0 = DataGridView1.Rows(currentIndex).Cells(10).Value

        code_1 = DataGridView1.Rows(moveIndex).Cells(0).Value
        type_1 = DataGridView1.Rows(moveIndex).Cells(1).Value
        type_code_1 = DataGridView1.Rows(moveIndex).Cells(2).Value
        name_1 = DataGridView1.Rows(moveIndex).Cells(3).Value
        Country_1 = DataGridView1.Rows(moveIndex).Cells(4).Value
        Country_code_1 = DataGridView1.Rows(moveIndex).Cells(5).Value
        warrant_1 = DataGridView1.Rows(moveIndex).Cells(6).Value
        warrant_date_1 = DataGridView1.Rows(moveIndex).Cells(7).Value
        number_1 = DataGridView1.Rows(moveIndex).Cells(8).Value
        obligee_1 = DataGridView1.Rows(moveIndex).Cells(9).Value
        inventor_1 = DataGridView1.Rows(moveIndex).Cells(10).Value

        DataGridView1.Rows(moveIndex).Cells(0).Value = code_0
        DataGridView1.Rows(moveIndex).Cells(1).Value = type_0
        DataGridView1.Rows(moveIndex).Cells(2).Value = type_code_0
        DataGridView1.Rows(moveIndex).Cells(3).Value = name_0
        DataGridView1.Rows(moveIndex).Cells(4).Value = Country_0
        DataGridView1.Rows(moveIndex).Cells(5).Value = Country_code_0
        DataGridView1.Rows(moveIndex).Cells(6).Value = warrant_0
        DataGridView1.Rows(moveIndex).Cells(7).Value = warrant_date_0
        DataGridView1.Rows(moveIndex).Cells(8).Value = number_0
        DataGridView1.Rows(moveIndex).Cells(9).Value = obligee_0
        DataGridView1.Rows(moveIndex).Cells(10).Value = inventor_0

        DataGridView1.Rows(currentIndex).Cells(0).Value = code_1
        DataGridView1.Rows(currentIndex).Cells(1).Value = type_1
        DataGridView1.Rows(currentIndex).Cells(2).Value = type_code_1
        DataGridView1.Rows(currentIndex).Cells(3).Value = name_1
        DataGridView1.Rows(currentIndex).Cells(4).Value = Country_1
        DataGridView1.Rows(currentIndex).Cells(5).Value = Country_code_1
        DataGridView1.Rows(currentIndex).Cells(6).Value = warrant_1
        DataGridView1.Rows(currentIndex).Cells(7).Value = warrant_date_1
        DataGridView1.Rows(currentIndex).Cells(8).Value = number_1
        DataGridView1.Rows(currentIndex).Cells(9).Value = obligee_1
        DataGridView1.Rows(currentIndex).Cells(10).Value = inventor_1

        DataGridView1.Rows(moveIndex).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(moveIndex).Cells(0)
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    Public Sub MoveDown() Implements IUserControl.MoveDown
        ' No move below the last visible row.
        If selectedIndex >= DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible) Then Exit Sub
        MoveRow(selectedIndex, selectedIndex + 1)
    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp
        ' No move above the first row.
        If selectedIndex = 0 Then Exit Sub
        MoveRow(selectedIndex, selectedIndex - 1)
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the Word tables; row numbers come from table position, not from the
    ''' document text.
    ''' </summary>
    Private Sub init()
        DataGridView1.Rows.Clear()
        selectedIndex = 0
        ' Any exception ends the read and is swallowed. Rows added so far stay, and initRowsCount
        ' and maxRowIndex match them.
        Try
            Dim pagesNum As Integer = 0
            ' pagesNum counts tables read so far; Word row r of table p gets number r -
            ' tableRowStart + 1 + p*tableMaxRowCount, so row 2 of the second table is 11. Skipped
            ' empty rows still use up their numbers.
            For Each table As Word.Table In range.Tables
                For rowIndex As Integer = tableRowStart To table.Rows.Count
                    If Not IsEmpty(filterWordTableText(table.Cell(rowIndex, 1).Range.Text)) Then
                        ' Column 0 holds the computed number, and columns 1 to 10 take Word
                        ' columns 1 to 10 after filterWordTableText.
                        DataGridView1.Rows.Add(rowIndex - tableRowStart + 1 + pagesNum * tableMaxRowCount, _
                                               filterWordTableText(table.Cell(rowIndex, 1).Range.Text), _
                                               filterWordTableText(table.Cell(rowIndex, 2).Range.Text), _
                                               filterWordTableText(table.Cell(rowIndex, 3).Range.Text), _
                                               filterWordTableText(table.Cell(rowIndex, 4).Range.Text), _
                                               filterWordTableText(table.Cell(rowIndex, 5).Range.Text), _
                                               filterWordTableText(table.Cell(rowIndex, 6).Range.Text), _
                                               filterWordTableText(table.Cell(rowIndex, 7).Range.Text), _
                                               filterWordTableText(table.Cell(rowIndex, 8).Range.Text), _
                                               filterWordTableText(table.Cell(rowIndex, 9).Range.Text), _
                                               filterWordTableText(table.Cell(rowIndex, 10).Range.Text))
                    End If
                Next
                pagesNum += 1
            Next
            ' Shows the first row in the boxes, or clears them when nothing was read.
            DataGridView1_CellClick(Nothing, Nothing)
            initRowsCount = DataGridView1.Rows.Count
            ' Set to the row count, not to the largest number in column 0.
            maxRowIndex = DataGridView1.Rows.Count
        Catch ex As Exception
            initRowsCount = DataGridView1.Rows.Count
            maxRowIndex = DataGridView1.Rows.Count
        End Try
    End Sub

#Region "控件事件"
    ''' <summary>
    ''' Also called directly with Nothing arguments to sync the boxes with the current row. When no
    ''' row is current, row 0 becomes current.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.Rows.Count > 0 Then
            If DataGridView1.CurrentRow Is Nothing Then
                DataGridView1.Rows(0).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If
            ' selectedIndex is set before the boxes are filled because each assignment raises that
            ' box's TextChanged handler, which writes the value back into row selectedIndex;
            ' setting it first makes those writes land on the row being shown.
            selectedIndex = DataGridView1.CurrentRow.Index
            txtType.Text = DataGridView1.Rows(selectedIndex).Cells(1).Value
            lblTypeCode.Text = DataGridView1.Rows(selectedIndex).Cells(2).Value
            txtName.Text = DataGridView1.Rows(selectedIndex).Cells(3).Value
            txtCountry.Text = DataGridView1.Rows(selectedIndex).Cells(4).Value
            lblCountryCode.Text = DataGridView1.Rows(selectedIndex).Cells(5).Value
            txtWarrant.Text = DataGridView1.Rows(selectedIndex).Cells(6).Value
            txtWarrantDate.Text = DataGridView1.Rows(selectedIndex).Cells(7).Value
            txtNumber.Text = DataGridView1.Rows(selectedIndex).Cells(8).Value
            txtObligee.Text = DataGridView1.Rows(selectedIndex).Cells(9).Value
            txtInventor.Text = DataGridView1.Rows(selectedIndex).Cells(10).Value
        ElseIf DataGridView1.Rows.Count = 0 Then
            txtName.Text = ""
            txtType.Text = ""
            lblTypeCode.Text = ""
            txtCountry.Text = ""
            lblCountryCode.Text = ""
            txtWarrant.Text = ""
            txtWarrantDate.Text = ""
            txtNumber.Text = ""
            txtObligee.Text = ""
            txtInventor.Text = ""
            selectedIndex = 0
        End If
    End Sub

#Region "具体名称"

    ''' <summary>
    ''' Free-text fields pass Nothing to SetSelectedCtrl, with no code label paired to them, and
    ''' show their own hint text in g_lblHint.
    ''' </summary>
    Private Sub txtName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "知识产权具体名称"
    End Sub

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        ' KeyPress runs CheckInputMaxBytes, and TextChanged also shortens pasted text.
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        ' Text is cut with bSubstring against the box's MaxLength before it is stored in column 3.
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim text = txtName.Text
        DataGridView1.Rows(selectedIndex).Cells(3).Value = text
    End Sub
#End Region

#Region "知识产权类别"

    ''' <summary>
    ''' The coded fields pair the text box with its hidden code label and g_tvCode in
    ''' SetSelectedCtrl, and getNode receives the name held in the box's Tag.
    ''' </summary>
    Private Sub txtType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtType.GotFocus
        SetSelectedCtrl(txtType, lblTypeCode, False, g_tvCode)
        Dim tvName As String = txtType.Tag
        getNode(tvName, g_tvCode, Nothing, False)
        g_lblHint.Text = "知识产权类别"
    End Sub

    ''' <summary>
    ''' Category text goes to column 1 uncut; its code arrives separately through lblTypeCode.
    ''' </summary>
    Private Sub txtType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtType.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim text = txtType.Text
        DataGridView1.Rows(selectedIndex).Cells(1).Value = text
    End Sub
#End Region

#Region "国家（地区）"

    ''' <summary>
    ''' Same pairing as the category field, with lblCountryCode receiving the country code.
    ''' </summary>
    Private Sub txtCountry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCountry.GotFocus
        SetSelectedCtrl(txtCountry, lblCountryCode, False, g_tvCode)
        Dim tvName As String = txtCountry.Tag
        getNode(tvName, g_tvCode, Nothing, False)
        g_lblHint.Text = "国家（地区）"
    End Sub

    ''' <summary>
    ''' Country text goes to column 4, which Check requires to be non-empty.
    ''' </summary>
    Private Sub txtCountry_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCountry.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim text = txtCountry.Text
        DataGridView1.Rows(selectedIndex).Cells(4).Value = text
    End Sub
#End Region

#Region "授权或申请号"

    Private Sub txtWarrant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWarrant.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        ' The hint reuses the label text, which the constructor may have changed.
        g_lblHint.Text = lblWarrant.Text
    End Sub

    Private Sub txtWarrant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWarrant.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtWarrant_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWarrant.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim text = txtWarrant.Text
        ' Stored in column 6, which InsertToWord writes to Word column 6.
        DataGridView1.Rows(selectedIndex).Cells(6).Value = text
    End Sub
#End Region

#Region "授权时间"

    Private Sub txtWarrantDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWarrantDate.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "授权日期"
    End Sub

    Private Sub txtWarrantDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWarrantDate.KeyPress
        ' Enter is swallowed so it does not reach the date box.
        If e.KeyChar = ControlChars.Cr Then e.Handled = True
    End Sub

    Private Sub txtWarrantDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWarrantDate.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        ' Trimmed before storage, so Check's IsDate test and the Word cell both see the trimmed
        ' text.
        Dim text = txtWarrantDate.Text.Trim
        DataGridView1.Rows(selectedIndex).Cells(7).Value = text
    End Sub

#End Region

#Region "证书编号"

    Private Sub txtNumber_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumber.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "证书编号"
    End Sub

    Private Sub txtNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumber.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumber.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim text = txtNumber.Text
        ' Certificate number goes to column 8.
        DataGridView1.Rows(selectedIndex).Cells(8).Value = text
    End Sub
#End Region

#Region "权利人"

    Private Sub txtObligee_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtObligee.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "权利人"
    End Sub

    Private Sub txtObligee_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtObligee.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtObligee_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtObligee.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim text = txtObligee.Text
        ' Right-holder text goes to column 9.
        DataGridView1.Rows(selectedIndex).Cells(9).Value = text
    End Sub

#End Region

#Region "发明人"
    Private Sub txtInventor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInventor.Click
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "发明人"
    End Sub

    Private Sub txtInventor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInventor.KeyPress
        CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtInventor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInventor.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        tb.Text = bSubstring(tb.Text, tb.MaxLength)
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim text = txtInventor.Text
        ' Inventor text goes to column 10, the last column written to Word.
        DataGridView1.Rows(selectedIndex).Cells(10).Value = text
    End Sub

#End Region

#Region "界面数据记录"

    ''' <summary>
    ''' Returns the count from the last init, not the current number of grid rows.
    ''' </summary>
    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        Return initRowsCount
    End Function

#Region "不显示"


    ''' <summary>
    ''' The hidden code labels are filled when a node is chosen, and their text is stored in column
    ''' 2 here and in column 5 below.
    ''' </summary>
    Private Sub lblTypeCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTypeCode.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        DataGridView1.Rows(selectedIndex).Cells(2).Value = lblTypeCode.Text
    End Sub


    Private Sub lblCountryCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCountryCode.TextChanged
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        ' Country code is kept in column 5, next to the country name in column 4.
        DataGridView1.Rows(selectedIndex).Cells(5).Value = lblCountryCode.Text
    End Sub
#End Region

#End Region

#End Region
End Class

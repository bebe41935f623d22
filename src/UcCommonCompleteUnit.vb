''' <summary>
''' Shows the completing units recorded in the Word tables between two bookmarks as grid rows, lets
''' the user edit one row at a time through text boxes, and writes the rows back as tables. init
''' reads each table into a 14-cell grid row. CellClick copies the row at selectedIndex into the
''' text boxes, and each box's TextChanged handler copies edits back into that same row. Save runs
''' check, then InsertToWord, then Cancel, which reloads the grid from the document. selectedIndex
''' is the shared state that every edit, move and delete works on.
''' </summary>
Public Class UcCommonCompleteUnit
    Implements IUserControl

    ''' <summary>
    ''' Row count read by the last init. GetRowsCount reports this value, so rows added or deleted
    ''' since then do not count until init runs again.
    ''' </summary>
    Private initRowsCount As Integer
    ''' <summary>
    ''' Index of the grid row that the text boxes show and edit. Every TextChanged handler writes
    ''' into this row, and CellClick resets it from the grid's current row.
    ''' </summary>
    Private selectedIndex As Integer
    ''' <summary>
    ''' Last ranking number handed out. init sets it to the loaded row count, and each Add
    ''' increments it before using it, so three loaded rows make the next Add show 4 in cell 0.
    ''' </summary>
    Private maxRowIndex As Integer
    ''' <summary>
    ''' Span of the document between the two bookmarks. init reads its Tables collection and
    ''' InsertToWord rewrites it.
    ''' </summary>
    Private range As BookMarksRange


    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

        init()
        Me.Dock = DockStyle.Fill
        ' Computed after init, so it counts against the contribution text that CellClick loaded
        ' from the first row. For example, a limit of 500 with 120 characters present shows 380.
        Dim len As Integer = txtContribute.MaxLength - txtContribute.Text.Length
        Dim strLen As String = "对本项目的贡献：（输入" + len.ToString + "字）"
        Label5.Text = strLen
    End Sub

    ''' <summary>
    ''' Builds the control over the document span between the two named bookmarks. range is assigned
    ''' before init because init reads its tables.
    ''' </summary>
    Public Sub New(ByVal bookMarkStart As String, ByVal bookMarkEnd As String)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        range = New BookMarksRange(bookMarkStart, bookMarkEnd)
        init()
        Dim len As Integer = txtContribute.MaxLength - txtContribute.Text.Length
        Dim strLen As String = "对本项目的贡献：（输入" + len.ToString + "字）"
        Label5.Text = strLen
        Me.Dock = DockStyle.Fill
    End Sub

#Region "初始化方法"

    ''' <summary>
    ''' Rebuilds the grid from the document, one row per table in range whose ranking cell (row 2,
    ''' cell 2) is non-empty after filterWordTableText. Cells 1 to 13 come from fixed table
    ''' positions that InsertToWord writes back to, so the two methods must change together.
    ''' </summary>
    Private Sub init()
        Try
            ' Selected cells keep the same white and black colors as unselected ones, so the grid
            ' gives no highlight of its own.
            DataGridView1.DefaultCellStyle.SelectionBackColor = Color.White
            DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black
            ' Clearing first lets Cancel call init again without duplicating rows.
            DataGridView1.Rows.Clear()
            selectedIndex = 0

            Dim UnitTable As Microsoft.Office.Interop.Word.Table

            '从每个填写表中提取内容
            Dim iIndex As Integer = 0
            ' Tables with an empty ranking cell are skipped, and iIndex counts only the rows
            ' added, so it always matches the index of the row just added.
            For Each UnitTable In range.Tables
                Dim unitValue As String = filterWordTableText(UnitTable.Rows(2).Cells(2).Range.Text)
                If Not IsEmpty(unitValue) Then
                    ' Rows.Add puts the ranking text in cell 0 and an empty string in cell 1,
                    ' which the next line overwrites.
                    DataGridView1.Rows.Add(unitValue, "")
                    DataGridView1.Rows(iIndex).Cells(1).Value = filterWordTableText(UnitTable.Rows(1).Cells(2).Range.Text)
                    DataGridView1.Rows(iIndex).Cells(2).Value = filterWordTableText(UnitTable.Rows(1).Cells(4).Range.Text)
                    DataGridView1.Rows(iIndex).Cells(3).Value = filterWordTableText(UnitTable.Rows(2).Cells(4).Range.Text)
                    DataGridView1.Rows(iIndex).Cells(4).Value = filterWordTableText(UnitTable.Rows(2).Cells(7).Range.Text)
                    DataGridView1.Rows(iIndex).Cells(5).Value = filterWordTableText(UnitTable.Rows(3).Cells(2).Range.Text)
                    DataGridView1.Rows(iIndex).Cells(6).Value = filterWordTableText(UnitTable.Rows(3).Cells(4).Range.Text)
                    DataGridView1.Rows(iIndex).Cells(7).Value = filterWordTableText(UnitTable.Rows(3).Cells(6).Range.Text)
                    DataGridView1.Rows(iIndex).Cells(8).Value = filterWordTableText(UnitTable.Rows(4).Cells(2).Range.Text)
                    DataGridView1.Rows(iIndex).Cells(9).Value = filterWordTableText(UnitTable.Rows(4).Cells(4).Range.Text)
                    DataGridView1.Rows(iIndex).Cells(10).Value = filterWordTableText(UnitTable.Rows(5).Cells(2).Range.Text)
                    ' Row 7, cell 1 of the table becomes grid cell 11, which CellClick shows in
                    ' txtContribute.
                    DataGridView1.Rows(iIndex).Cells(11).Value = filterWordTableText(UnitTable.Rows(7).Cells(1).Range.Text)
                    ' Cells 12 and 13 come from row 1, cell 5 and row 2, cell 5. They feed
                    ' lblCompanyAddressCode and lblCompanyNatureCode.
                    DataGridView1.Rows(iIndex).Cells(12).Value = filterWordTableText(UnitTable.Rows(1).Cells(5).Range.Text)
                    DataGridView1.Rows(iIndex).Cells(13).Value = filterWordTableText(UnitTable.Rows(2).Cells(5).Range.Text)
                    iIndex += 1
                End If
            Next
            ' Passing Nothing reuses the click handler to make row 0 current and fill the text
            ' boxes, or to clear them when no table qualified.
            DataGridView1_CellClick(Nothing, Nothing)
            initRowsCount = DataGridView1.Rows.Count
            maxRowIndex = DataGridView1.Rows.Count
        Catch ex As Exception
            ' On an exception the counts still reflect the rows added before it, so a partly read
            ' document keeps its partial grid.
            initRowsCount = DataGridView1.Rows.Count
            maxRowIndex = DataGridView1.Rows.Count
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "提示")
        End Try
    End Sub

#End Region

#Region "数据编辑方法"

    ''' <summary>
    ''' Enables the text boxes and records the edit state for the current control in the shared
    ''' state table.
    ''' </summary>
    Public Sub Edit() Implements IUserControl.Edit
        SetEnable(True)
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()

        ' When the grid is empty, a first row is added at once through the current control's Add
        ' and the add state is recorded, so the text boxes have a row to write into.
        If DataGridView1.Rows.Count = 0 Then
            _UCTables(_CurrentUCIndex).Add()
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).AddClick()
        End If

    End Sub

    ''' <summary>
    ''' Leaves edit mode and discards unsaved grid edits by reloading from the document through
    ''' init.
    ''' </summary>
    Public Sub Cancel() Implements IUserControl.Cancel
        SetEnable(False)
        init()
    End Sub

    ''' <summary>
    ''' Writes to the document only when every row passes check. On success, Cancel disables the
    ''' boxes and reloads the grid from what was just written. On failure the control stays in edit
    ''' mode with the failing field focused.
    ''' </summary>
    Public Function Save() As Boolean Implements IUserControl.Save
        If check() Then
            InsertToWord()
            Cancel()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Appends a row whose cell 0 is the next ranking number and makes it current, so CellClick
    ''' shows its empty fields. It always returns True.
    ''' </summary>
    Public Function Add() As Boolean Implements IUserControl.Add
        maxRowIndex += 1
        DataGridView1.Rows.Add(maxRowIndex, "")

        ' The last visible row is the one just added, so the text boxes switch to it.
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)
        selectedIndex = DataGridView1.CurrentRow.Index
        DataGridView1_CellClick(Nothing, Nothing)
        Return True
    End Function

    ''' <summary>
    ''' Removes the row at selectedIndex, then takes selectedIndex from whichever row the grid makes
    ''' current. maxRowIndex is not changed here; only init resets it.
    ''' </summary>
    Public Sub Del() Implements IUserControl.Del

        DataGridView1.Rows.Remove(DataGridView1.Rows(selectedIndex))
        If DataGridView1.Rows.Count > 0 Then
            selectedIndex = DataGridView1.CurrentRow.Index
        End If

        ' With rows left, this reloads the text boxes from the new current row. With none, it
        ' clears them and sets selectedIndex to 0.
        DataGridView1_CellClick(Nothing, Nothing)

    End Sub

    Public Sub MoveDown() Implements IUserControl.MoveDown
        ' Does nothing when the selected row is already the last visible row.
        If selectedIndex = DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible) Then
            Return
        End If
        MoveRow(selectedIndex, selectedIndex + 1)
    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp
        ' Does nothing at the top row.
        If selectedIndex = 0 Then
            Return
        End If
        MoveRow(selectedIndex, selectedIndex - 1)
    End Sub

    ''' <summary>
    ''' Swaps cells 1 to 13 between the two rows but leaves cell 0, so rankings stay in position
    ''' order while the unit data moves. For example, with rows ranked 1 and 2 holding units A and
    ''' B, MoveUp on index 1 gives ranking 1 to B and ranking 2 to A.
    ''' </summary>
    Private Sub MoveRow(ByVal currentIndex As Integer, ByVal moveIndex As Integer)
        Dim column1 As String = DataGridView1.Rows(currentIndex).Cells(1).Value
        Dim column2 As String = DataGridView1.Rows(currentIndex).Cells(2).Value
        Dim column3 As String = DataGridView1.Rows(currentIndex).Cells(3).Value
        Dim column4 As String = DataGridView1.Rows(currentIndex).Cells(4).Value
        Dim column5 As String = DataGridView1.Rows(currentIndex).Cells(5).Value
        Dim column6 As String = DataGridView1.Rows(currentIndex).Cells(6).Value
        Dim column7 As String = DataGridView1.Rows(currentIndex).Cells(7).Value
        Dim column8 As String = DataGridView1.Rows(currentIndex).Cells(8).Value
        Dim column9 As String = DataGridView1.Rows(currentIndex).Cells(9).Value
        Dim column10 As String = DataGridView1.Rows(currentIndex).Cells(10).Value
        Dim column11 As String = DataGridView1.Rows(currentIndex).Cells(11).Value

        Dim column00 As String = DataGridView1.Rows(moveIndex).Cells(1).Value
        Dim column01 As String = DataGridView1.Rows(moveIndex).Cells(2).Value
        Dim column02 As String = DataGridView1.Rows(moveIndex).Cells(3).Value
        Dim column03 As String = DataGridView1.Rows(moveIndex).Cells(4).Value
        Dim column04 As String = DataGridView1.Rows(moveIndex).Cells(5).Value
        Dim column05 As String = DataGridView1.Rows(moveIndex).Cells(6).Value
        Dim column06 As String = DataGridView1.Rows(moveIndex).Cells(7).Value
        Dim column07 As String = DataGridView1.Rows(moveIndex).Cells(8).Value
        Dim column08 As String = DataGridView1.Rows(moveIndex).Cells(9).Value
        Dim column09 As String = DataGridView1.Rows(moveIndex).Cells(10).Value
        Dim column010 As String = DataGridView1.Rows(moveIndex).Cells(11).Value

        ' The two code cells, 12 and 13, are read here and swapped along with the rest.
        Dim column12 As String = DataGridView1.Rows(currentIndex).Cells(12).Value
        Dim column13 As String = DataGridView1.Rows(currentIndex).Cells(13).Value
        Dim column11code As String = DataGridView1.Rows(moveIndex).Cells(12).Value
        Dim column12code As String = DataGridView1.Rows(moveIndex).Cells(13).Value

        DataGridView1.Rows(moveIndex).Cells(1).Value = column1
        DataGridView1.Rows(moveIndex).Cells(2).Value = column2
        DataGridView1.Rows(moveIndex).Cells(3).Value = column3
        DataGridView1.Rows(moveIndex).Cells(4).Value = column4
        DataGridView1.Rows(moveIndex).Cells(5).Value = column5
        DataGridView1.Rows(moveIndex).Cells(6).Value = column6
        DataGridView1.Rows(moveIndex).Cells(7).Value = column7
        DataGridView1.Rows(moveIndex).Cells(8).Value = column8
        DataGridView1.Rows(moveIndex).Cells(9).Value = column9
        DataGridView1.Rows(moveIndex).Cells(10).Value = column10
        DataGridView1.Rows(moveIndex).Cells(11).Value = column11
        DataGridView1.Rows(moveIndex).Cells(12).Value = column12
        DataGridView1.Rows(moveIndex).Cells(13).Value = column13

        DataGridView1.Rows(currentIndex).Cells(1).Value = column00
        DataGridView1.Rows(currentIndex).Cells(2).Value = column01
        DataGridView1.Rows(currentIndex).Cells(3).Value = column02
        DataGridView1.Rows(currentIndex).Cells(4).Value = column03
        DataGridView1.Rows(currentIndex).Cells(5).Value = column04
        DataGridView1.Rows(currentIndex).Cells(6).Value = column05
        DataGridView1.Rows(currentIndex).Cells(7).Value = column06
        DataGridView1.Rows(currentIndex).Cells(8).Value = column07
        DataGridView1.Rows(currentIndex).Cells(9).Value = column08
        DataGridView1.Rows(currentIndex).Cells(10).Value = column09
        DataGridView1.Rows(currentIndex).Cells(11).Value = column010
        DataGridView1.Rows(currentIndex).Cells(12).Value = column11code
        DataGridView1.Rows(currentIndex).Cells(13).Value = column12code


        ' Making moveIndex current before CellClick moves selectedIndex with the data, so repeated
        ' MoveUp or MoveDown keeps moving the same unit.
        DataGridView1.Rows(moveIndex).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(moveIndex).Cells(0)
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

#End Region

#Region "数据检查方法"

    ''' <summary>
    ''' Validates every row in grid order and stops at the first failing field. It shows a message
    ''' naming that row's ranking and focuses the matching text box. Name, location, unit nature,
    ''' contact person, mobile and email are required. The contact phone must also pass IsPhone, the
    ''' fax must pass IsPhone only when filled, and the email must pass IsEmail. Cells 8, 9, 11, 12
    ''' and 13 are not checked.
    ''' </summary>
    Private Function check()
        '检测数据的有效性

        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)

        Dim row As Integer = 0
        For row = 0 To DataGridView1.Rows.Count() - 1
            Dim Ranking As String = DataGridView1.Rows(row).Cells(0).Value
            Dim companyName As String = DataGridView1.Rows(row).Cells(1).Value
            Dim companyAddress As String = DataGridView1.Rows(row).Cells(2).Value
            Dim companyNature As String = DataGridView1.Rows(row).Cells(3).Value
            Dim Facsimile As String = DataGridView1.Rows(row).Cells(4).Value
            Dim Linkman As String = DataGridView1.Rows(row).Cells(5).Value
            Dim LinkPhone As String = DataGridView1.Rows(row).Cells(6).Value
            Dim MobileTelephone As String = DataGridView1.Rows(row).Cells(7).Value
            Dim Email As String = DataGridView1.Rows(row).Cells(10).Value
            ' Each row is made current and shown in the text boxes before its checks, so on
            ' failure the Focus call lands on the field belonging to the row named in the message.
            DataGridView1.Rows(row).Selected = True
            DataGridView1.CurrentCell = DataGridView1.Rows(row).Cells(0)
            DataGridView1_CellClick(Nothing, Nothing)
            If IsEmpty(Trim(companyName)) Then
                MsgBox("排名" + Ranking + "的单位名称 不能为空", MsgBoxStyle.OkOnly, "提示")
                txtCompany.Focus()
                Return False
            End If
            If IsEmpty(Trim(companyAddress)) Then

                MsgBox("排名" + Ranking + "的所在地 不能为空", MsgBoxStyle.OkOnly, "提示")
                txtCompanyAddress.Focus()
                Return False

            End If
            If IsEmpty(Trim(companyNature)) Then

                MsgBox("排名" + Ranking + "的单位性质 不能为空", MsgBoxStyle.OkOnly, "提示")
                txtCompanyNature.Focus()
                Return False

            End If

            If IsEmpty(Trim(Linkman)) Then

                MsgBox("排名" + Ranking + "的联系人 不能为空", MsgBoxStyle.OkOnly, "提示")
                txtLinkman.Focus()
                Return False

            End If
            If IsEmpty(Trim(LinkPhone)) Then

                MsgBox("排名" + Ranking + "的联系电话 不能为空", MsgBoxStyle.OkOnly, "提示")
                txtLinkPhone.Focus()
                Return False

            End If

            ' Runs only after the empty check, so an empty phone reports that it cannot be empty
            ' rather than a format error.
            If Not IsPhone(Trim(LinkPhone)) Then

                MsgBox("排名" + Ranking + "的联系电话 格式不正确", MsgBoxStyle.OkOnly, "提示")
                txtLinkPhone.Focus()
                Return False

            End If
            ' Fax is optional, so its format is checked only when something was entered.
            If Not IsEmpty(Trim(Facsimile)) Then
                If Not IsPhone(Trim(Facsimile)) Then

                    MsgBox("排名" + Ranking + "的传真 格式不正确", MsgBoxStyle.OkOnly, "提示")
                    txtFacsimile.Focus()
                    Return False

                End If
            End If


            If IsEmpty(Trim(MobileTelephone)) Then

                MsgBox("排名" + Ranking + "的移动电话 不能为空", MsgBoxStyle.OkOnly, "提示")
                txtMobileTelephone.Focus()
                Return False

            End If
            If IsEmpty(Trim(Email)) Then
                MsgBox("排名" + Ranking + "的电子信箱 不能为空", MsgBoxStyle.OkOnly, "提示")
                txtEmail.Focus()
                Return False
            End If

            If Not IsEmail(Trim(Email)) Then

                MsgBox("排名" + Ranking + "的电子信箱 格式不正确", MsgBoxStyle.OkOnly, "提示")
                txtEmail.Focus()
                Return False

            End If

        Next
        Return True
    End Function

#End Region

#Region "界面功能方法"
    ''' <summary>
    ''' Toggles only the twelve text boxes. The grid and the two code labels keep their state.
    ''' </summary>
    Private Sub SetEnable(ByVal enable As Boolean)
        txtCompany.Enabled = enable
        txtCompanyAddress.Enabled = enable
        txtRanking.Enabled = enable
        txtCompanyNature.Enabled = enable
        txtFacsimile.Enabled = enable
        txtLinkman.Enabled = enable
        txtLinkPhone.Enabled = enable
        txtMobileTelephone.Enabled = enable
        txtPostalAddress.Enabled = enable
        txtPostalCode.Enabled = enable
        txtEmail.Enabled = enable
        txtContribute.Enabled = enable
    End Sub

#End Region

#Region "数据导出及事件方法"

    ''' <summary>
    ''' Rewrites the document span from the grid. It blanks the first table's fields, calls
    ''' range.Delete and range.CopyAndPaste, then fills table i+1 from grid row i. Finally it fills
    ''' the summary bookmarks from the joined names and from the first row.
    ''' </summary>
    Private Sub InsertToWord()

        Dim UnitTable As Microsoft.Office.Interop.Word.Table

        UnitTable = range.Tables()(1)

        ''首先删除所有表格值
        UnitTable.Rows(1).Cells(2).Range.Text = ""
        UnitTable.Rows(1).Cells(4).Range.Text = ""

        UnitTable.Rows(2).Cells(2).Range.Text = ""
        UnitTable.Rows(2).Cells(4).Range.Text = ""
        UnitTable.Rows(2).Cells(7).Range.Text = ""

        UnitTable.Rows(3).Cells(2).Range.Text = ""
        UnitTable.Rows(3).Cells(4).Range.Text = ""
        UnitTable.Rows(3).Cells(6).Range.Text = ""

        UnitTable.Rows(4).Cells(2).Range.Text = ""
        UnitTable.Rows(4).Cells(4).Range.Text = ""

        UnitTable.Rows(5).Cells(2).Range.Text = ""
        UnitTable.Rows(7).Cells(1).Range.Text = ""
        UnitTable.Rows(1).Cells(5).Range.Text = ""
        UnitTable.Rows(2).Cells(5).Range.Text = ""


        range.Delete()
        ' Passes one less than the row count. For example, 3 rows pass 2, and the loop below then
        ' addresses tables 1 to 3 of range.
        range.CopyAndPaste(DataGridView1.Rows.Count - 1)

        Dim completeUnitValue As String = ""

        '从每个简介表中提取内容
        For i = 0 To DataGridView1.Rows.Count - 1

            ' Table positions written below mirror the ones init reads, so a saved document loads
            ' back into the same grid cells.
            UnitTable = range.Tables()(i + 1)

            UnitTable.Rows(1).Cells(2).Range.Text = DataGridView1.Rows(i).Cells(1).Value
            UnitTable.Rows(1).Cells(4).Range.Text = DataGridView1.Rows(i).Cells(2).Value

            ' The ranking is written as the loop position plus one, not taken from cell 0, so the
            ' document numbers units 1, 2, 3 in grid order. init reads this cell back into cell 0.
            UnitTable.Rows(2).Cells(2).Range.Text = i + 1
            UnitTable.Rows(2).Cells(4).Range.Text = DataGridView1.Rows(i).Cells(3).Value
            UnitTable.Rows(2).Cells(7).Range.Text = DataGridView1.Rows(i).Cells(4).Value

            UnitTable.Rows(3).Cells(2).Range.Text = DataGridView1.Rows(i).Cells(5).Value
            UnitTable.Rows(3).Cells(4).Range.Text = DataGridView1.Rows(i).Cells(6).Value
            UnitTable.Rows(3).Cells(6).Range.Text = DataGridView1.Rows(i).Cells(7).Value

            UnitTable.Rows(4).Cells(2).Range.Text = DataGridView1.Rows(i).Cells(8).Value
            UnitTable.Rows(4).Cells(4).Range.Text = DataGridView1.Rows(i).Cells(9).Value

            UnitTable.Rows(5).Cells(2).Range.Text = DataGridView1.Rows(i).Cells(10).Value

            UnitTable.Rows(7).Cells(1).Range.Text = DataGridView1.Rows(i).Cells(11).Value

            UnitTable.Rows(1).Cells(5).Range.Text = DataGridView1.Rows(i).Cells(12).Value
            UnitTable.Rows(2).Cells(5).Range.Text = DataGridView1.Rows(i).Cells(13).Value

            ' Builds the comma-separated list of unit names. Rows A, B, C give "A,B,C" with no
            ' trailing comma.
            completeUnitValue = completeUnitValue + DataGridView1.Rows(i).Cells(1).Value.ToString

            If i <> DataGridView1.Rows.Count - 1 Then
                completeUnitValue = completeUnitValue + ","
            End If
        Next


        '有关第一完成单位，完成单位联系方式必填信息导入word
        Dim firstUnitName As String = ""
        Dim firstUnitLinkPhone As String = ""
        Dim firstUnitAddress As String = ""
        Dim firstUnitPostNum As String = ""
        ' With no rows, these four values and the joined list stay empty strings when they are
        ' written to the bookmarks.
        If DataGridView1.Rows.Count > 0 Then
            firstUnitName = DataGridView1.Rows(0).Cells(1).Value.ToString
            firstUnitLinkPhone = DataGridView1.Rows(0).Cells(6).Value
            firstUnitAddress = DataGridView1.Rows(0).Cells(8).Value
            firstUnitPostNum = DataGridView1.Rows(0).Cells(9).Value
        End If
        ' The summary fields come from the joined names and from row 0: its name, phone (cell 6),
        ' postal address (cell 8) and postal code (cell 9).
        InputDocByBookmark("主要完成单位", completeUnitValue)

        InputDocByBookmark("第一完成单位", firstUnitName)
        InputDocByBookmark("电话", firstUnitLinkPhone)
        InputDocByBookmark("通信地址", firstUnitAddress)
        InputDocByBookmark("邮政编码", firstUnitPostNum)
    End Sub

    ''' <summary>
    ''' Shows the current row in the text boxes. Besides real clicks, it is called with Nothing
    ''' after loads, adds, deletes, moves and during check. If no row is current, row 0 is made
    ''' current first.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.Rows.Count > 0 Then
            If DataGridView1.CurrentRow Is Nothing Then
                DataGridView1.Rows(0).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If
            ' selectedIndex must be set before the text boxes are assigned. Each assignment that
            ' changes a box's text raises TextChanged, whose handler writes the value back into
            ' the row at selectedIndex. A stale index would copy this row's values into another
            ' row.
            selectedIndex = DataGridView1.CurrentRow.Index
            txtCompany.Text = DataGridView1.Rows(selectedIndex).Cells(1).Value
            txtCompanyAddress.Text = DataGridView1.Rows(selectedIndex).Cells(2).Value
            txtRanking.Text = DataGridView1.Rows(selectedIndex).Cells(0).Value
            txtCompanyNature.Text = DataGridView1.Rows(selectedIndex).Cells(3).Value
            txtFacsimile.Text = DataGridView1.Rows(selectedIndex).Cells(4).Value
            txtLinkman.Text = DataGridView1.Rows(selectedIndex).Cells(5).Value
            txtLinkPhone.Text = DataGridView1.Rows(selectedIndex).Cells(6).Value
            txtMobileTelephone.Text = DataGridView1.Rows(selectedIndex).Cells(7).Value
            txtPostalAddress.Text = DataGridView1.Rows(selectedIndex).Cells(8).Value
            txtPostalCode.Text = DataGridView1.Rows(selectedIndex).Cells(9).Value
            txtEmail.Text = DataGridView1.Rows(selectedIndex).Cells(10).Value
            txtContribute.Text = DataGridView1.Rows(selectedIndex).Cells(11).Value
            lblCompanyAddressCode.Text = DataGridView1.Rows(selectedIndex).Cells(12).Value
            lblCompanyNatureCode.Text = DataGridView1.Rows(selectedIndex).Cells(13).Value

        ElseIf DataGridView1.Rows.Count = 0 Then
            selectedIndex = 0
            txtCompany.Text = ""
            txtCompanyAddress.Text = ""
            txtRanking.Text = ""
            txtCompanyNature.Text = ""
            txtFacsimile.Text = ""
            txtLinkman.Text = ""
            txtLinkPhone.Text = ""
            txtMobileTelephone.Text = ""
            txtPostalAddress.Text = ""
            txtPostalCode.Text = ""
            txtEmail.Text = ""
            txtContribute.Text = ""
            lblCompanyAddressCode.Text = ""
            lblCompanyNatureCode.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Reports the count from the last init, not the live grid count.
    ''' </summary>
    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        Return initRowsCount
    End Function

#End Region

#Region "11个字段的获得焦点事件方法集"

    ''' <summary>
    ''' Fields without a code list call SetSelectedCtrl with Nothing and g_tvCode, then put their
    ''' own hint text in g_lblHint.
    ''' </summary>
    Private Sub txtCompany_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompany.Click
        UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, UtilsModule.g_tvCode)
        UtilsModule.g_lblHint.Text = "参看推荐书填写说明。"
    End Sub

    Private Sub txtCompany_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCompany.KeyPress
        UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    ''' <summary>
    ''' bSubstring is applied with MaxLength. When that changes the text, the assignment raises
    ''' TextChanged once more before the grid cell is written.
    ''' </summary>
    Private Sub txtCompany_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCompany.TextChanged
        Dim tmp As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        tmp.Text = bSubstring(tmp.Text, tmp.MaxLength)
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(1).Value = txtCompany.Text
    End Sub

    ''' <summary>
    ''' Location uses a code list. The box and its code label go to SetSelectedCtrl, getNode
    ''' receives the box's Tag and g_tvCode, and the hint tells the user to click an entry in the
    ''' code list to fill the field.
    ''' </summary>
    Private Sub txtCompanyAddress_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompanyAddress.GotFocus
        UtilsModule.SetSelectedCtrl(txtCompanyAddress, lblCompanyAddressCode, False, UtilsModule.g_tvCode)
        UtilsModule.getNode(txtCompanyAddress.Tag, UtilsModule.g_tvCode, Nothing, False)
        UtilsModule.g_lblHint.Text = "点击左下角项目列表选择栏中""代码""按钮，系统将显示标准代码（左边数字为代码，对应汉字为填写内容），用鼠标单击输入，系统将自动在栏目中填入相应内容。"
    End Sub

    ''' <summary>
    ''' Unlike the name box, this handler does not pass the text through bSubstring before storing
    ''' it in cell 2.
    ''' </summary>
    Private Sub txtCompanyAddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompanyAddress.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(2).Value = txtCompanyAddress.Text

    End Sub

    Private Sub txtRanking_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRanking.Click
        UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, UtilsModule.g_tvCode)
        UtilsModule.g_lblHint.Text = "参看推荐书填写说明。"
    End Sub

    ''' <summary>
    ''' Unit nature is wired the same way as location, pairing the box with lblCompanyNatureCode.
    ''' </summary>
    Private Sub txtCompanyNature_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompanyNature.GotFocus
        UtilsModule.SetSelectedCtrl(txtCompanyNature, lblCompanyNatureCode, False, UtilsModule.g_tvCode)
        UtilsModule.getNode(txtCompanyNature.Tag, UtilsModule.g_tvCode, Nothing, False)
        UtilsModule.g_lblHint.Text = "参看推荐书填写说明。"
    End Sub

    Private Sub txtCompanyNature_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompanyNature.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(3).Value = txtCompanyNature.Text
    End Sub

    Private Sub txtFacsimile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFacsimile.Click
        UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, UtilsModule.g_tvCode)
        UtilsModule.g_lblHint.Text = "不超过20个字符，应在传真号码前写明区号，如010-12345678。"
    End Sub

    Private Sub txtFacsimile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFacsimile.KeyPress
        UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtFacsimile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFacsimile.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(4).Value = txtFacsimile.Text
    End Sub

    Private Sub txtLinkman_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLinkman.Click
        UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, UtilsModule.g_tvCode)
        UtilsModule.g_lblHint.Text = "不超过8个字符。"
    End Sub

    Private Sub txtLinkman_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLinkman.KeyPress
        UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtLinkman_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLinkman.TextChanged
        Dim tmp As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        tmp.Text = bSubstring(tmp.Text, tmp.MaxLength)
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(5).Value = txtLinkman.Text
    End Sub

    Private Sub txtLinkPhone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLinkPhone.Click
        UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, UtilsModule.g_tvCode)
        UtilsModule.g_lblHint.Text = "不超过20个字符，应在电话号码前写明区号，如010-12345678。"
    End Sub

    Private Sub txtLinkPhone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLinkPhone.KeyPress
        UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtLinkPhone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLinkPhone.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(6).Value = txtLinkPhone.Text
    End Sub

    Private Sub txtMobileTelephone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMobileTelephone.Click
        UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, UtilsModule.g_tvCode)
        UtilsModule.g_lblHint.Text = "不超过20个字符。"
    End Sub

    Private Sub txtMobileTelephone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMobileTelephone.KeyPress
        ' The mobile box runs CheckInputIsPhone on key presses instead of the CheckInputMaxBytes
        ' used by most other boxes.
        UtilsModule.CheckInputIsPhone(sender, e)
    End Sub

    Private Sub txtMobileTelephone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMobileTelephone.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(7).Value = txtMobileTelephone.Text
    End Sub

    Private Sub txtPostalAddress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPostalAddress.Click
        UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, UtilsModule.g_tvCode)
        UtilsModule.g_lblHint.Text = "不超过50个字。"
    End Sub

    Private Sub txtPostalAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPostalAddress.KeyPress
        UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtPostalAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPostalAddress.TextChanged
        Dim tmp As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        tmp.Text = bSubstring(tmp.Text, tmp.MaxLength)
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(8).Value = txtPostalAddress.Text
    End Sub

    Private Sub txtPostalCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPostalCode.Click
        UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, UtilsModule.g_tvCode)
        UtilsModule.g_lblHint.Text = "6位数字"
    End Sub

    Private Sub txtPostalCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPostalCode.KeyPress
        ' The 6 passed here matches the six-digit hint shown for this box.
        UtilsModule.CheckInputIsInteger(sender, e, 6)
    End Sub

    Private Sub txtPostalCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPostalCode.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(9).Value = txtPostalCode.Text
    End Sub

    Private Sub txtEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmail.Click
        UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, UtilsModule.g_tvCode)
        UtilsModule.g_lblHint.Text = "不超过100个字符。"
    End Sub

    Private Sub txtEmail_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEmail.KeyPress
        UtilsModule.CheckInputMaxBytes(sender, e)
    End Sub

    Private Sub txtEmail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged
        Dim tmp As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        tmp.Text = bSubstring(tmp.Text, tmp.MaxLength)
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(10).Value = txtEmail.Text
    End Sub

    Private Sub txtContribute_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtContribute.Click
        UtilsModule.SetSelectedCtrl(Nothing, Nothing, False, UtilsModule.g_tvCode)
        UtilsModule.g_lblHint.Text = "参看推荐书填写说明。"
    End Sub

    ''' <summary>
    ''' KeyUp runs after the key has changed the text, so the remaining count shown is current.
    ''' </summary>
    Private Sub txtContribute_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContribute.KeyUp
        Dim len As Integer = txtContribute.MaxLength - txtContribute.Text.Length
        Dim strLen As String = "对本项目的贡献：（输入" + len.ToString + "字）"
        Label5.Text = strLen
    End Sub

    ''' <summary>
    ''' Updates the remaining count on every change, including loads from CellClick, then stores the
    ''' text in cell 11 when a row exists.
    ''' </summary>
    Private Sub txtContribute_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtContribute.TextChanged
        Dim len As Integer = txtContribute.MaxLength - txtContribute.Text.Length
        Dim strLen As String = "对本项目的贡献：（输入" + len.ToString + "字）"
        Label5.Text = strLen
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(11).Value = txtContribute.Text
    End Sub

    ''' <summary>
    ''' Whenever the label text changes, the value goes to cell 13, which InsertToWord writes to row
    ''' 2, cell 5.
    ''' </summary>
    Private Sub lblCompanyNatureCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCompanyNatureCode.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(13).Value = lblCompanyNatureCode.Text
    End Sub

    ''' <summary>
    ''' Whenever the label text changes, the value goes to cell 12, which InsertToWord writes to row
    ''' 1, cell 5.
    ''' </summary>
    Private Sub lblCompanyAddressCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCompanyAddressCode.TextChanged
        If DataGridView1.Rows.Count = 0 Then
            Return
        End If
        DataGridView1.Rows(selectedIndex).Cells(12).Value = lblCompanyAddressCode.Text

    End Sub

    ''' <summary>
    ''' KeyPress fires before the typed character is inserted, so the count set here is one key
    ''' behind until KeyUp or TextChanged updates it.
    ''' </summary>
    Private Sub txtContribute_KeyPress(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtContribute.KeyPress
        Dim len As Integer = txtContribute.MaxLength - txtContribute.Text.Length
        Dim strLen As String = "对本项目的贡献：（输入" + len.ToString + "字）"
        Label5.Text = strLen
    End Sub

#End Region
End Class

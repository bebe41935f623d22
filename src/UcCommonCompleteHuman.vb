' A form panel pairs a numbered grid with a contribution text box whose label shows how many
' characters remain. Edit enables the controls and records edit, then add if the grid is empty, in
' the shared state entry at _CurrentUCIndex. Save runs check, then InsertToWord, then Cancel,
' which disables the controls and reruns init.
Partial Public Class UcCommonCompleteHuman
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    Public Sub New()
        InitializeComponent()
        init()
        Me.Dock = DockStyle.Fill
        ' Computed after init, so loaded text counts; e.g. MaxLength 500 with 120 characters gives
        ' 380.
        Dim remainLength As Integer = Me.txtContribute.MaxLength - Me.txtContribute.Text.Length
        Dim labelText As String = "对本项目主要技术创造性贡献：（限输入" + remainLength.ToString + "字）"
        Me.Label31.Text = labelText
    End Sub
    Public Sub New(ByVal bookMarkStart As String, ByVal bookMarkEnd As String, Optional ByVal label As String = "对本项目主要技术创造性贡献")
        InitializeComponent()
        Me.labelStr = label
        range = New BookMarksRange(bookMarkStart, bookMarkEnd)
        init()
        Dim remainLength As Integer = Me.txtContribute.MaxLength - Me.txtContribute.Text.Length
        Dim labelText As String = labelStr + "：（限输入" + remainLength.ToString + "字）"
        Me.Label31.Text = labelText
        Me.Dock = DockStyle.Fill
    End Sub
    Public Sub Edit() Implements IUserControl.Edit
        SetEnable(True)
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()
        ' An empty grid gets a row through the shared table entry, and the state advances again
        ' with AddClick.
        If Me.DataGridView1.Rows.Count = 0 Then
            _UCTables(_CurrentUCIndex).Add()
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).AddClick()
        End If
    End Sub

    Public Sub Cancel() Implements IUserControl.Cancel
        SetEnable(False)
        init()
    End Sub

    Public Function Save() As Boolean Implements IUserControl.Save
        If check() Then
            Me.InsertToWord()
            Cancel()
            Return True
        End If
        Return False
    End Function


    Public Function Add() As Boolean Implements IUserControl.Add
        ' Del never lowers maxRowIndex, so deleting row 3 of 1,2,3 and then adding gives 4.
        maxRowIndex += 1
        Me.DataGridView1.Rows().Add(maxRowIndex, "")
        Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(Me.DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible)).Cells(0)

        selectedIndex = Me.DataGridView1.CurrentRow.Index

        ' The handler is called with Nothing arguments, so it must not rely on sender or e.
        Me.DataGridView1_CellClick(Nothing, Nothing)
        Return True
    End Function

    Public Sub Del() Implements IUserControl.Del
        Me.DataGridView1.Rows().Remove(Me.DataGridView1.Rows(Me.selectedIndex))
        If Me.DataGridView1.Rows.Count > 0 Then
            ' If the grid is now empty, selectedIndex keeps the removed row's index.
            selectedIndex = Me.DataGridView1.CurrentRow.Index
        End If
        Me.DataGridView1_CellClick(Nothing, Nothing)
    End Sub
End Class

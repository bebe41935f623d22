' Lets the user view and edit four student counts held in named bookmarks of a Word document:
' doctoral and master's students, both graduated and currently enrolled. The constructor loads the
' counts through init into the shared g_GuideStudentsInfo and the four text boxes, then locks the
' panel. Edit unlocks it. Save writes the boxes back by bookmark name, then calls Cancel, which
' relocks and reloads, so the boxes show what the document now holds. Focus handlers set the
' shared hint label, and key handlers pass each keystroke to CheckInputIsInteger with 4.
Imports Microsoft.Office.Interop

Public Class UcGuideStudentsInfo
    Implements IUserControl
    Dim table As Word.Table
    Dim selCtrl As TextBox
    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub
    Public Sub New(ByVal bookMarkStart As String)
        ' 此调用是设计器所必需的。
        InitializeComponent()

        table = New BookMarksRange(bookMarkStart, Nothing).Table()
        init()
        ' Boxes start locked; Edit unlocks them and Cancel locks them again.
        SetEnable(False)
        Me.Dock = DockStyle.Fill

    End Sub
    Private Sub SetEnable(ByVal enbale As Boolean)
        Call SetCtrlEnabled(TableLayoutPanel1, enbale)
    End Sub
    Public Function Add() As Boolean Implements IUserControl.Add

    End Function

    Public Sub Cancel() Implements IUserControl.Cancel
        SetEnable(False)
        init()

    End Sub

    Public Sub Del() Implements IUserControl.Del

    End Sub

    Public Sub Edit() Implements IUserControl.Edit
        SetEnable(True)
        ' EditClick returns the next state object, which replaces the entry for the current
        ' control index.
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()

    End Sub

    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount

    End Function

    Public Sub MoveDown() Implements IUserControl.MoveDown

    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp

    End Sub

    Public Function Save() As Boolean Implements IUserControl.Save
        ' On success, the write happens before Cancel, so the reload in init reads back the values
        ' just written.
        If (Check()) Then
            InsertToWord()
            Cancel()
            Return True
        Else
            Return False
        End If

    End Function
    Private Sub init()
        ' An exception at any read is shown in a message box and skips the remaining assignments,
        ' so boxes after that point keep their earlier text.
        Try
            g_GuideStudentsInfo.PHDGraduate = GetBookmarkContent("博士生毕业人数")
            g_GuideStudentsInfo.MasterGraduate = GetBookmarkContent("硕士生毕业人数")
            g_GuideStudentsInfo.PHDReading = GetBookmarkContent("博士生在读人数")
            g_GuideStudentsInfo.MasterReading = GetBookmarkContent("硕士生在读人数")

            txtPHDGraduate.Text = g_GuideStudentsInfo.PHDGraduate
            txtMasterGraduate.Text = g_GuideStudentsInfo.MasterGraduate
            txtPHDReading.Text = g_GuideStudentsInfo.PHDReading
            txtMasterReading.Text = g_GuideStudentsInfo.MasterReading
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Function Check() As Boolean
        Return True
    End Function
    Private Sub InsertToWord()
        ' These bookmark names must match those read in init, or saved values will not be
        ' reloaded.
        InputDocByBookmark("博士生毕业人数", txtPHDGraduate.Text)
        InputDocByBookmark("硕士生毕业人数", txtMasterGraduate.Text)
        InputDocByBookmark("博士生在读人数", txtPHDReading.Text)
        InputDocByBookmark("硕士生在读人数", txtMasterReading.Text)

    End Sub
    Private Sub txtPHDGraduate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPHDGraduate.GotFocus
        ' All four focus handlers run these same two steps; only the hint text differs.
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "博士生 毕业人数"

    End Sub
    Private Sub txtMasterGraduate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMasterGraduate.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "硕士生 毕业人数"

    End Sub
    Private Sub txtPHDReading_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPHDReading.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "博士生 在读人数"

    End Sub
    Private Sub txtMasterReading_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMasterReading.GotFocus
        SetSelectedCtrl(Nothing, Nothing, False, g_tvCode)
        g_lblHint.Text = "硕士生 在读人数"

    End Sub
    Private Sub txtPHDGraduate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPHDGraduate.KeyPress
        ' All four key handlers pass the same argument 4, so a change here should be made in each
        ' of them.
        CheckInputIsInteger(sender, e, 4)

    End Sub
    Private Sub txtMasterGraduate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMasterGraduate.KeyPress
        CheckInputIsInteger(sender, e, 4)

    End Sub
    Private Sub txtPHDReading_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPHDReading.KeyPress
        CheckInputIsInteger(sender, e, 4)

    End Sub
    Private Sub txtMasterReading_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMasterReading.KeyPress
        CheckInputIsInteger(sender, e, 4)

    End Sub
End Class

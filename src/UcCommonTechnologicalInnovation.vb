' A panel that fills its host, and clicking its label or picture moves the Word insertion point to
' the start of the fourth section of the shared g_doc, then closes g_form. The IUserControl edit
' members do nothing, Save and Add report success, and GetRowsCount reports no rows.
Imports Microsoft.Office.Interop
Public Class UcCommonTechnologicalInnovation
    Implements IUserControl
#Region "IUserControl 成员"
    Sub New()
        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
        Me.Dock = DockStyle.Fill
        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub
    Public Sub Cancel() Implements IUserControl.Cancel

    End Sub

    Public Sub Edit() Implements IUserControl.Edit

    End Sub

    Public Function Save() As Boolean Implements IUserControl.Save
        Save = True
    End Function

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim iBegin As Integer

        ' Word section indexes start at 1, so this needs a document with at least four sections.
        iBegin = g_doc.Sections(4).Range.Start
        ' A range whose start equals its end selects no text and only places the cursor there.
        g_doc.Range(iBegin, iBegin).Select()
        g_form.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim iBegin As Integer

        iBegin = g_doc.Sections(4).Range.Start
        g_doc.Range(iBegin, iBegin).Select()
        g_form.Close()
    End Sub
    Public Function Add() As Boolean Implements IUserControl.Add
        Add = True
    End Function

    Public Sub Del() Implements IUserControl.Del

    End Sub

    Public Sub MoveDown() Implements IUserControl.MoveDown

    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp

    End Sub

    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        GetRowsCount = 0
    End Function
#End Region
End Class

' Shows the given text in a control that fills its parent. Clicking its picture box or its label
' moves the Word selection in g_doc to a named bookmark, if that bookmark exists, and then closes
' g_form.
Imports Microsoft.Office.Interop

''' <summary>
''' 进入 word 用户控件，主要是用户enter内容而已
''' </summary>
''' <remarks></remarks>
Public Class UcEnterWord
    Inherits UserControl
    Implements IUserControl

    ''' <summary>
    ''' Name of the bookmark to jump to. Only the two-argument constructor sets it, so with the
    ''' parameterless constructor it stays Nothing.
    ''' </summary>
    Private selectionStart As String

    Public Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        Me.Dock = DockStyle.Fill
        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    ''' <summary>
    ''' content is shown in txtContent, and selectionStart is kept as the bookmark name that
    ''' EnterEvent uses.
    ''' </summary>
    Sub New(ByVal content As String, ByVal selectionStart As String)
        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        Me.Dock = DockStyle.Fill
        ' 在 InitializeComponent() 调用之后添加任何初始化。

        txtContent.Text = content
        Me.selectionStart = selectionStart
    End Sub

    Public Function Add() As Boolean Implements IUserControl.Add

    End Function

    Public Sub Cancel() Implements IUserControl.Cancel

    End Sub

    Public Sub Del() Implements IUserControl.Del

    End Sub

    Public Sub Edit() Implements IUserControl.Edit

    End Sub

    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount

    End Function

    Public Sub MoveDown() Implements IUserControl.MoveDown

    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp

    End Sub

    Public Function Save() As Boolean Implements IUserControl.Save

    End Function

    Private Sub pbEnterWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEnterWord.Click
        EnterEvent()
    End Sub

    Private Sub lblEenterWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEenterWord.Click
        EnterEvent()
    End Sub

    Public Sub EnterEvent()
        ' Checking Exists first means GoTo is only called for a bookmark that the document
        ' actually has.
        If g_doc.Bookmarks.Exists(selectionStart) Then
            g_doc.Application.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , selectionStart)
        End If

        ' g_form is closed whether or not the bookmark was found.
        g_form.Close()
    End Sub
End Class

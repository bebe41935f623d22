Imports System.Data.SQLite

''' <summary>
''' Compares the typed password with WORDINFO.PASSWORD for its doc type, and only on an exact match
''' reopens the document for filling in.
''' </summary>
Public Class FrmRemoveProtection
    Private docType As String

    Public Sub New(ByVal docType As String)
        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
        Me.docType = docType
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Dim password As String = Me.txtPassword.Text
        ' An empty entry is refused before the database is read.
        If IsEmpty(password) Then
            MsgBox("请输入密码！", , "提示")
            Me.txtPassword.Focus()
            Exit Sub
        End If

        '查询锁定推荐书时设置的密码
        Dim cmd As New SQLiteCommand("SELECT PASSWORD from WORDINFO WHERE TYPE=@docType", DBHelper.GetConn())
        cmd.Parameters.Add(New SQLiteParameter("@docType", docType))
        Dim docPassWord As String = ""
        Try
            If DBHelper.doOpenConn() Then
                ' docPassWord stays "" when doOpenConn returns False.
                docPassWord = CStr(cmd.ExecuteScalar())
            End If
        Finally
            DBHelper.CloseConn()
        End Try

        ' String.Equals compares ordinally and case-sensitively, so "Abc" does not match "abc".
        If Not password.Equals(docPassWord) Then
            MsgBox("密码错误！", , "提示")
            Me.txtPassword.Focus()
            Exit Sub
        End If

        ' Undoes what FrmCheckProtection did: WORDINFO, protection, watermark and toolbar.
        DocUtilsModule.UpdateWordInfo(docType, "", "false", "")
        ' The watermark is deleted between unprotecting and re-protecting, while the document
        ' carries no protection.
        DocUtilsModule.UnProtectDoc()
        DocUtilsModule.RemoveWaterMark()
        ' This re-protects for form fields only. SetButton(True) then re-enables 填写推荐书 and turns
        ' the second button back to 检查保护 with CheckProtectionDoc.
        DocUtilsModule.ProtectDoc(False)
        DocUtilsModule.SetButton(True)
        ' The window closes before the confirmation box appears.
        Me.Close()
        MsgBox("推荐书已解除保护，可以继续填写。", , "解除保护成功")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class

' Confirms a protection password, records it through DocUtilsModule, then re-protects the open
' Word document with a watermark and writes an encrypted data file beside it. The confirm handler
' validates both text boxes and calls UpdateWordInfo. Only when that reports affected rows does it
' lock the document, optionally copy the document bytes into g_ProjectInfo, serialize
' g_ProjectInfo to XML, encrypt it with Des3 and save it as Base64 text.
Imports System.IO
Imports System.Xml.Serialization
Public Class FrmCheckProtection
    ''' <summary>
    ''' Checks run in order: empty password, empty retype, then mismatch; each failure shows a
    ''' message, focuses the field and stops.
    ''' </summary>
    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Dim password As String = Me.txtPassword.Text
        Dim passwordRetype As String = Me.txtRePassword.Text
        If IsEmpty(password) Then
            MsgBox("请输入密码！", , "提示")
            Me.txtPassword.Focus()
            Exit Sub
        End If
        If IsEmpty(passwordRetype) Then
            MsgBox("请再次输入密码！", , "提示")
            Me.txtRePassword.Focus()
            Exit Sub
        End If
        If Not password.Equals(passwordRetype) Then
            MsgBox("两次密码不一致！", , "提示")
            Me.txtPassword.Focus()
            Exit Sub
        End If
        Dim nDataFile As String = ""
        ' For example, RecommendNo "A01" gives "A01.dat", which is used both in UpdateWordInfo and
        ' as the output file name.
        nDataFile = g_ProjectInfo.ProBasicInfo.RecommendNo & ".dat"
        Dim rowsAffect As Integer = DocUtilsModule.UpdateWordInfo(g_ProjectInfo.ProBasicInfo.DocType, _
                                                                                    password, _
                                                                                    "true", _
                                                                                    nDataFile)

        ' If no rows were affected, nothing further happens and the form stays open.
        If rowsAffect > 0 Then
            Me.Close()
            DocUtilsModule.SetButton(False)
            ' The protection must be removed before the watermark can be added, then restored.
            DocUtilsModule.UnProtectDoc()
            DocUtilsModule.AddWaterMark()
            DocUtilsModule.ProtectDoc(True)

            Dim ms As New MemoryStream
            Using sw As New StreamWriter(ms)

                ' Only for secrecy level "9" or an empty level is the saved Word file embedded,
                ' with DocSize in rounded kilobytes, e.g. 3,600 bytes gives 4.
                If "9".Equals(g_ProjectInfo.ProBasicInfo.SecrecyLevel) Or "".Equals(g_ProjectInfo.ProBasicInfo.SecrecyLevel) Then
                    Dim docFileName As String = g_doc.Path & "\" & g_doc.Name
                    Dim libFileBuffer() As Byte
                    ' FileShare.ReadWrite lets the file be read while Word still holds it open.
                    Using objFilestream As New FileStream(docFileName, FileMode.Open, _
                        FileAccess.Read, FileShare.ReadWrite)
                        Dim sr As New StreamReader(objFilestream, System.Text.Encoding.Default)
                        ReDim libFileBuffer(CInt(objFilestream.Length - 1))
                        objFilestream.Read(libFileBuffer, 0, CInt(objFilestream.Length))
                        objFilestream.Close()
                    End Using
                    g_ProjectInfo.DocFile = libFileBuffer
                    g_ProjectInfo.DocSize = CInt(Math.Round(libFileBuffer.Length / 1024))
                End If

                Dim xml As XmlSerializer = New XmlSerializer(GetType(ProjectInfo))
                xml.Serialize(sw, g_ProjectInfo)
                ' The serialized XML bytes are encrypted, then Base64-encoded so the data file is
                ' plain text.
                Dim buffer() As Byte = Des3.Des3EncodeCBC(ms.ToArray)
                Dim text As String = Convert.ToBase64String(buffer)
                Dim nfilename As String = g_doc.Path & "\" & nDataFile
                ' Passing False overwrites any existing data file of the same name.
                Using nwriter As New StreamWriter(nfilename, False)
                    nwriter.Write(text)
                End Using

            End Using
            Dim msg As String = "已在本word文档所在的文件夹中生成了数据文件" & Convert.ToChar(8220) & nDataFile & Convert.ToChar(8221) & Environment.NewLine & "请将此数据文件上传到网络申报系统"
            MsgBox(msg, , "生成数据文件成功")
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class

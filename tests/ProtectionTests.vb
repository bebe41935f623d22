Imports System.Data.SQLite
Imports System.Xml.Serialization
Imports Microsoft.Office.Interop

''' <summary>
''' Checking, locking and unlocking a recommendation form through PeltaFenCom.
''' </summary>
Public Class ProtectionTests

    ''' <summary>
    ''' When required parts are empty, CheckProtectionDoc lists them in FrmCheckedInfo and leaves
    ''' the lock, the stored state and the toolbar as they were.
    ''' </summary>
    <Fact>
    Public Sub AFormMissingRequiredPartsIsListedAndNotLocked()
        Dim doc = OpenTemplate("2")
        Dim com As New PeltaFenCom()
        com.addbutton(doc, "2")
        Dim problems As String = Nothing
        Using dialogs As New Dialogs()
            ' The handler runs when the report window appears; it copies the report text and
            ' closes the window so that CheckProtectionDoc can return.
            dialogs.Answer(Sub(form)
                               problems = CType(form, FrmCheckedInfo).rtxtCheckedInfo.Text
                               form.Close()
                           End Sub)
            com.CheckProtectionDoc("2")
        End Using
        ' Each missing part is reported by its section heading followed by 必须填写.
        Assert.Contains("一、项目基本情况 必须填写", problems)
        Assert.Contains("六、完成人情况表 必须填写", problems)
        Assert.Contains("七、完成单位情况表 必须填写", problems)
        ' WORDINFO still holds LOCKED = "false", so the failed check did not lock the document.
        Assert.Equal("false", WordInfo("2", "LOCKED"))
        Assert.Equal("检查保护", doc.CommandBars("My_Custom_Bar").Controls(2).Caption)
    End Sub

    <Fact>
    Public Sub ACompleteFormLocksWritesItsDataFileAndUnlocksWithThePassword()
        Dim doc = OpenTemplate("2")
        Dim com As New PeltaFenCom()
        com.addbutton(doc, "2")
        ' The 推荐号 0001-201 names the data file written on locking, 0001-201.dat.
        FillRequiredParts(doc, "0001-201", "六、完成人情况表", "七、完成单位情况表", "八、推荐单位意见")

        Using dialogs As New Dialogs()
            ' Answers are used in order: the mismatched pair gives 两次密码不一致！ and the password
            ' window comes up again, and the matching pair then locks the document.
            dialogs.Answer(Sub(form) Confirm(form, "abc", "abd"))
            dialogs.Answer(Sub(form) Confirm(form, "abc", "abc"))
            com.CheckProtectionDoc("2")
            Assert.Equal("两次密码不一致！", dialogs.Messages(0))
            Assert.StartsWith("已在本word文档所在的文件夹中生成了数据文件", dialogs.Messages(1))
        End Using
        Assert.Equal("true", WordInfo("2", "LOCKED"))
        ' The password is stored in WORDINFO exactly as it was typed.
        Assert.Equal("abc", WordInfo("2", "PASSWORD"))
        Assert.False(doc.CommandBars("My_Custom_Bar").Controls(1).Enabled)
        Assert.Equal("解除保护", doc.CommandBars("My_Custom_Bar").Controls(2).Caption)
        ' Locking adds one shape to the document, and unlocking removes it again (0 below).
        Assert.Equal(1, doc.Shapes.Count)
        Assert.Equal(Word.WdProtectionType.wdAllowOnlyReading, doc.ProtectionType)

        ' <推荐号>.dat: Base64 of the Des3-encrypted XML of what was checked.
        Dim data = Des3.Des3DecodeCBC(Convert.FromBase64String(File.ReadAllText(Path.Combine(WorkFolder, "0001-201.dat"))))
        ' Trailing NUL characters left after decryption are trimmed off before the text is parsed
        ' as XML.
        Dim xml = Text.Encoding.UTF8.GetString(data).TrimEnd(ChrW(0))
        Dim project = CType(New XmlSerializer(GetType(ProjectInfo)).Deserialize(New StringReader(xml)), ProjectInfo)
        Assert.Equal("新型复合材料", project.ProBasicInfo.ChName)
        Assert.Equal("2", project.ProBasicInfo.DocType)
        Assert.Equal("张三", project.CompleteHumans.Single().Name)
        Assert.Equal("北京大学", project.CompleteUnits.Single().Company)
        ' DocFile holds the bytes of the document file exactly as it stands on disk after locking.
        Assert.Equal(File.ReadAllBytes(Path.Combine(doc.Path, doc.Name)), project.DocFile)

        ' A wrong password changes nothing; the right one undoes the lock.
        Using dialogs As New Dialogs()
            ' The wrong password gives 密码错误！ and the window is offered again, and the right
            ' password then lifts the lock.
            dialogs.Answer(Sub(form) Unlock(form, "abd"))
            dialogs.Answer(Sub(form) Unlock(form, "abc"))
            com.relieveProtectionDoc("2")
            Assert.Equal("密码错误！", dialogs.Messages(0))
        End Using
        Assert.Equal("false", WordInfo("2", "LOCKED"))
        Assert.True(doc.CommandBars("My_Custom_Bar").Controls(1).Enabled)
        Assert.Equal("检查保护", doc.CommandBars("My_Custom_Bar").Controls(2).Caption)
        Assert.Equal(0, doc.Shapes.Count)
        ' Unlocking restores form-field protection, the enabled 填写推荐书 button and the 检查保护 caption.
        Assert.Equal(Word.WdProtectionType.wdAllowOnlyFormFields, doc.ProtectionType)
    End Sub

    ''' <summary>Each doc type's own readers in DoCheck run through on a form with its required parts.</summary>
    <Theory>
    <InlineData("1", "0001-101", "七、完成人情况表", "八、完成单位情况表", "九、推荐单位意见")>
    <InlineData("5", "0001-501", "六、发明人情况表", "七、专利权人情况表", "八、推荐单位意见")>
    <InlineData("A", "0001-A01", "七、主要完成人情况表", "八、完成单位情况表", "九、推荐单位意见")>
    <InlineData("B", "0001-B01", "六、主要完成人情况表", "七、主要完成单位情况表", "八、推荐单位意见")>
    Public Sub EachDocTypePassesTheCheckWithItsRequiredParts(docType As String, recNo As String, humans As String, units As String, after As String)
        Dim doc = OpenTemplate(docType)
        FillRequiredParts(doc, recNo, humans, units, after)
        ' g_ProjectInfo is cleared so that the assertions below can only pass if this check fills
        ' it again.
        g_ProjectInfo = Nothing
        Dim asked As Form = Nothing
        Using dialogs As New Dialogs()
            ' Closing the password window without confirming ends the check without locking and
            ' without any message.
            dialogs.Answer(Sub(form)
                               asked = form
                               form.Close()
                           End Sub)
            Call New PeltaFenCom().CheckProtectionDoc(docType)
            Assert.Empty(dialogs.Messages)
        End Using
        ' The password window appearing shows that the form passed the check.
        Assert.IsType(Of FrmCheckProtection)(asked)
        Assert.Equal(docType, g_ProjectInfo.ProBasicInfo.DocType)
        Assert.Equal("张三", g_ProjectInfo.CompleteHumans.Single().Name)
        Assert.Equal("北京大学", g_ProjectInfo.CompleteUnits.Single().Company)
    End Sub

    <Fact>
    Public Sub AFormWhosePartsCannotBeReadIsNotOfferedForLocking()
        Dim doc = OpenTemplate("2")
        FillRequiredParts(doc, "0001-201", "六、完成人情况表", "七、完成单位情况表", "八、推荐单位意见")
        ' The heading that ends the units' part has lost its bookmark in Word.
        Dim docFile = Path.Combine(doc.Path, doc.Name)
        ' In the template file a bookmark is written as {name:text}; replacing that marker with
        ' plain text drops the bookmark, and the file is reopened so the check sees the change.
        File.WriteAllText(docFile, File.ReadAllText(docFile).Replace("{八、推荐单位意见:八、推荐单位意见}", "八、推荐单位意见"))
        g_doc = Word.Document.Open(docFile)
        Dim asked As Form = Nothing
        Using dialogs As New Dialogs()
            dialogs.Answer(Sub(form)
                               asked = form
                               form.Close()
                           End Sub)
            Call New PeltaFenCom().CheckProtectionDoc("2")
            ' The unreadable part gives exactly one message, and no password window is shown.
            Assert.Single(dialogs.Messages)
        End Using
        Assert.Null(asked)
    End Sub

    Private Shared Sub FillRequiredParts(doc As Word.Document, recNo As String, humans As String, units As String, after As String)
        InputDocByBookmark("项目名称中文名", "新型复合材料")
        InputDocByBookmark("推荐号", recNo)
        InputDocByBookmark("学校代码", "0001")
        InputDocByBookmark("项目密级代码", "9")
        ' BookMarksRange spans the text between the two headings' bookmarks; Tables()(1) is its
        ' first table, and Word indexes tables from 1.
        Dim human = New BookMarksRange(humans, units).Tables()(1)
        human.Cell(1, 2).Range.Text = "张三"
        human.Cell(1, 7).Range.Text = "1"
        Dim unit = New BookMarksRange(units, after).Tables()(1)
        unit.Cell(1, 2).Range.Text = "北京大学"
        unit.Cell(2, 2).Range.Text = "1"
        ' The document is saved so that Reopen and the DocFile comparison see these edits on disk.
        doc.Save()
    End Sub

    Private Shared Sub Confirm(form As Form, password As String, retype As String)
        ' The implicit conversion throws InvalidCastException if any other window is shown at this
        ' point.
        Dim check As FrmCheckProtection = form
        check.txtPassword.Text = password
        check.txtRePassword.Text = retype
        check.btnConfirm.PerformClick()
    End Sub

    Private Shared Sub Unlock(form As Form, password As String)
        Dim remove As FrmRemoveProtection = form
        remove.txtPassword.Text = password
        remove.btnConfirm.PerformClick()
    End Sub

    ''' <summary>
    ''' The column name is pasted into the SQL, so callers must pass a literal column name; the doc
    ''' type goes in as a parameter.
    ''' </summary>
    Private Shared Function WordInfo(docType As String, column As String) As String
        Using conn As New SQLiteConnection("Data Source=" & Path.Combine(WorkFolder, "base.db"))
            conn.Open()
            Using cmd As New SQLiteCommand("SELECT " & column & " FROM WORDINFO WHERE TYPE=@type", conn)
                cmd.Parameters.AddWithValue("@type", docType)
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Using
    End Function
End Class

Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop

''' <summary>
''' The toolbar and closing the document, as the document's macros call PeltaFenCom, and
''' the document and base.db helpers they rest on.
''' </summary>
Public Class PeltaFenComTests

    ''' <summary>
    ''' Calling addbutton twice on the same document must still leave exactly one bar named
    ''' My_Custom_Bar, so a repeated call may not stack a second toolbar.
    ''' </summary>
    <Fact>
    Public Sub AddbuttonBuildsOneToolbarThatFollowsTheLockState()
        Dim doc = OpenTemplate("2")
        Dim com As New PeltaFenCom()
        com.addbutton(doc, "2")
        com.addbutton(doc, "2")
        Dim bars As New List(Of CommandBar)
        For Each bar As CommandBar In doc.CommandBars
            If bar.Name = "My_Custom_Bar" Then bars.Add(bar)
        Next
        Assert.Single(bars)
        Dim toolbar = bars(0)
        Assert.Equal(5, toolbar.Controls.Count)
        Assert.Equal({"填写推荐书", "检查保护", "打印推荐书", "关闭推荐书", "帮助"}, Captions(toolbar))
        ' CommandBar controls are 1-based: Controls(1) is 填写推荐书 and Controls(2) is the protection
        ' button whose caption and OnAction change with the lock state.
        Assert.True(toolbar.Controls(1).Enabled)
        Assert.Equal("CheckProtectionDoc", toolbar.Controls(2).OnAction)
        ' While unlocked, the document is protected for form fields only, so its fields can still
        ' be filled in.
        Assert.Equal(Word.WdProtectionType.wdAllowOnlyFormFields, doc.ProtectionType)

        ' Locked: 填写推荐书 disabled, 解除保护 offered, the document only readable.
        Assert.Equal(1, DocUtilsModule.UpdateWordInfo("2", "secret", "true", "0001-201.dat"))
        ' addbutton is run again after UpdateWordInfo so that the toolbar and the protection are
        ' rebuilt from the locked row stored for doc type 2.
        com.addbutton(doc, "2")
        toolbar = doc.CommandBars("My_Custom_Bar")
        Assert.False(toolbar.Controls(1).Enabled)
        Assert.Equal("解除保护", toolbar.Controls(2).Caption)
        Assert.Equal("relieveProtectionDoc", toolbar.Controls(2).OnAction)
        Assert.Equal(Word.WdProtectionType.wdAllowOnlyReading, doc.ProtectionType)

        ' SetButton switches the same buttons back; only the exact "true" counts as locked.
        DocUtilsModule.SetButton(True)
        ' SetButton(True) acts on the toolbar object fetched before it, so it changes the live bar
        ' without a rebuild.
        Assert.True(toolbar.Controls(1).Enabled)
        Assert.Equal("CheckProtectionDoc", toolbar.Controls(2).OnAction)
        ' "TRUE" in upper case is stored, and after the rebuild the button reads 检查保护 again, so
        ' the lock test is case-sensitive.
        DocUtilsModule.UpdateWordInfo("2", "secret", "TRUE", "")
        com.addbutton(doc, "2")
        Assert.Equal("检查保护", doc.CommandBars("My_Custom_Bar").Controls(2).Caption)
        ' UpdateWordInfo returned 1 for the existing type 2 and returns 0 for type "X", so a
        ' caller can tell that no row matched.
        Assert.Equal(0, DocUtilsModule.UpdateWordInfo("X", "", "true", ""))
    End Sub

    <Fact>
    Public Sub CloseFormIsRefusedWhileAWindowIsOpen()
        Dim doc = OpenTemplate("2")
        DocUtilsModule.InputDocByBookmark("项目名称中文名", "关闭前写入")
        Using dialogs As New Dialogs()
            ' Any g_form that is not Nothing counts as an open window, and CloseForm refuses with
            ' the one message 请先关闭窗体.
            g_form = New Form()
            Assert.False(New PeltaFenCom().CloseForm(doc))
            Assert.Equal({"请先关闭窗体"}, dialogs.Messages.ToArray())
            Assert.True(doc.IsOpen)
            g_form = Nothing
            ' Once g_form is cleared, the same document closes and CloseForm returns True.
            Assert.True(New PeltaFenCom().CloseForm(doc))
        End Using
        Assert.False(doc.IsOpen)
        ' GetBookmarkContent takes no document, so g_doc is pointed at the copy reopened from
        ' disk; the text written before closing shows that CloseForm saved the document first.
        g_doc = Reopen(doc)
        Assert.Equal("关闭前写入", GetBookmarkContent("项目名称中文名"))
    End Sub

    <Fact>
    Public Sub BookmarksAreWrittenInPlaceAndKept()
        Dim doc = OpenTemplate("2")
        Assert.Equal("", GetBookmarkContent("项目名称中文名"))
        InputDocByBookmark("项目名称中文名", "新型材料")
        ' A second write to the same bookmark replaces its text rather than appending to it.
        InputDocByBookmark("项目名称中文名", "新型复合材料")
        ' Writing to an unknown bookmark raises nothing, and reading that bookmark gives "".
        InputDocByBookmark("没有的书签", "x")
        Assert.Equal("新型复合材料", GetBookmarkContent("项目名称中文名"))
        Assert.Equal("", GetBookmarkContent("没有的书签"))
        doc.Save()
        g_doc = Reopen(doc)
        Assert.Equal("新型复合材料", GetBookmarkContent("项目名称中文名"))
    End Sub

    <Fact>
    Public Sub GetNodeBuildsTheCodeTreeFromBaseDb()
        OpenTemplate("2")
        Dim tv As New TreeView()
        getNode("subject", tv, Nothing, True)
        ' With the last argument True, the subject codes are nested: only three codes are roots,
        ' each shown as "code-name".
        Assert.Equal({"110-数学", "140-物理学", "520-计算机科学技术"}, tv.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
        Assert.Null(tv.Nodes(0).Tag)
        ' A child node is keyed by its code and carries its bare name in Tag, while the roots
        ' carry no Tag.
        Assert.Equal("代数学", tv.Nodes(0).Nodes("11014").Tag)
        getNode("subject", tv, Nothing, False)
        ' With False, the same TreeView ends up holding nine top-level nodes.
        Assert.Equal(9, tv.Nodes.Count)
        getNode("subject", tv, "光", False)
        ' The filter "光" leaves exactly one node, so getNode cleared the earlier nodes before
        ' filling the tree.
        Assert.Equal("14030-光学", tv.Nodes.Cast(Of TreeNode)().Single().Text)
    End Sub

    Private Shared Function Captions(toolbar As CommandBar) As String()
        Dim list As New List(Of String)
        ' Each control is cast to CommandBarButton, so the helper expects every control on the bar
        ' to be a button, taken in toolbar order.
        For Each button As CommandBarButton In toolbar.Controls
            list.Add(button.Caption)
        Next
        Return list.ToArray()
    End Function
End Class

Imports Microsoft.Office.Interop

''' <summary>
''' The entry windows as the document's macros open them through PeltaFenCom.
''' </summary>
Public Class EntryWindowTests

    Public Shared ReadOnly Property Entries As IEnumerable(Of Object())
        Get
            ' Each row gives the macro entry name, the doc type, the expected window type and the
            ' section count. Types 3 and 4 share a window type, and type 5 has 9 sections.
            Return {
                New Object() {"test30", "1", GetType(FrmHighNaturalScience), 10},
                New Object() {"test2", "2", GetType(FrmHighTechnicalInvention), 10},
                New Object() {"ShowHighTechnologyProgress", "3", GetType(FrmHighTechnologyProgress), 10},
                New Object() {"ShowHighTechnologyProgress2", "4", GetType(FrmHighTechnologyProgress), 10},
                New Object() {"ShowHighPatent", "5", GetType(FrmHighPatent), 9},
                New Object() {"test3", "A", GetType(FrmReportNaturalScience), 10},
                New Object() {"test4", "B", GetType(FrmReportTechnicalInvention), 10},
                New Object() {"test5", "C", GetType(FrmReportTechnologyProgress), 10}}
        End Get
    End Property

    <Theory, MemberData(NameOf(Entries))>
    Public Sub EachEntryOpensItsWindowWithEverySection(entry As String, docType As String, formType As Type, sections As Integer)
        Dim doc = OpenTemplate(docType)
        ' CallByName calls the entry late-bound by its name, passing the document and its type.
        CallByName(New PeltaFenCom(), entry, CallType.Method, doc, docType)
        ' The entry must leave g_form set to a FrmRecommendation; IsAssignableFrom returns it cast
        ' to that type.
        Dim form As FrmRecommendation = Assert.IsAssignableFrom(Of FrmRecommendation)(g_form)
        Try
            Assert.IsType(formType, form)
            Assert.Equal(sections, _UCTables.Count)
            ' Type 4 shares its window class with type 3, but the title shows it is the 推广类 form.
            If docType = "4" Then Assert.Equal("高等学校科技进步奖(推广类)推荐书", form.Text)
            ' Only nodes with a Tag are sections, and the Tag is the section's key in _UCTables.
            For Each node In AllNodes(form.tvContent.Nodes).Where(Function(n) n.Tag IsNot Nothing)
                form.tvContent.SelectedNode = node
                ' Selecting a section's node puts that section's control first in the content
                ' panel, and showing a section does not start editing it.
                Assert.Same(_UCTables(CInt(node.Tag)), form.pnlContent.Controls(0))
                Assert.Equal("编辑", form.btnEdit.Text)
            Next
        Finally
            ' The Finally block closes the window even after a failed assert, so the next test
            ' finds g_form cleared.
            CloseWindow(form)
        End Try
        Assert.Null(g_form)
    End Sub

    <Fact>
    Public Sub AnotherTypeIsRefusedWhileAWindowIsOpen()
        Dim doc = OpenTemplate("2")
        Dim com As New PeltaFenCom()
        com.test2(doc, "2")
        Dim form = g_form
        Try
            Using dialogs As New Dialogs()
                ' While the type 2 window is open, type A is refused with a message. Opening type
                ' 2 again adds no message, so the count is 1.
                com.test3(doc, "A")
                com.test2(doc, "2")
                Assert.Equal(1, dialogs.Messages.Count)
                Assert.StartsWith("当前已经打开其他推荐书的填写窗口", dialogs.Messages(0))
            End Using
            ' Neither call replaced the open window or changed g_docType.
            Assert.Same(form, g_form)
            Assert.Equal("2", g_docType)
        Finally
            CloseWindow(form)
        End Try
    End Sub

    <Fact>
    Public Sub GridSectionRowsAreEditedAndSavedIntoTheTables()
        Dim doc = OpenTemplate("2")
        Call New PeltaFenCom().test2(doc, "2")
        Dim form As FrmRecommendation = g_form
        Try
            Dim node = AllNodes(form.tvContent.Nodes).First(Function(n) n.Text = "五、本项目成果曾获科技奖励情况")
            form.tvContent.SelectedNode = node
            ' Selecting the node shows the awards grid section in the panel.
            Dim award As UcCommonWinAward = form.pnlContent.Controls(0)

            ' 编辑 on an empty grid adds the first row; 保存 refuses it while its name is empty.
            form.btnEdit.PerformClick()
            ' While a section is edited, the edit button reads 取消.
            Assert.Equal("取消", form.btnEdit.Text)
            Using dialogs As New Dialogs()
                form.btnSave.PerformClick()
                ' Row numbers start at 1, so the empty first row is reported as 序号1.
                Assert.Equal({"序号1的获奖名称不能为空"}, dialogs.Messages.ToArray())
            End Using
            For i = 1 To 15
                ' The first row came from 编辑, so only rows 2 to 15 are added.
                If i > 1 Then form.btnAdd.PerformClick()
                award.txtName.Text = "成果" & i
                award.txtAward.Text = "奖项" & i
            Next
            ' Moving up takes row 15 from index 14 to index 13, which swaps it with row 14.
            form.btnMoveUp.PerformClick()
            Assert.Equal("成果15", award.DataGridView1.Rows(13).Cells(1).Value)
            Assert.Equal("成果14", award.DataGridView1.Rows(14).Cells(1).Value)
            form.btnDel.PerformClick()
            Assert.Equal(14, award.DataGridView1.Rows.Count)

            ' Saving writes 13 entries a table and grows the section by one page for the 14th.
            Using dialogs As New Dialogs()
                form.btnSave.PerformClick()
                Assert.Empty(dialogs.Messages)
            End Using
            Assert.Equal("编辑", form.btnEdit.Text)
            ' With 13 entries a table, 14 rows need two tables.
            Dim tables = New BookMarksRange("本项目成果曾获科技奖励情况", "六、完成人情况表").Tables()
            Assert.Equal(2, tables.Count)
            ' Cell(2, 1) is the first data row below the header. Word ends a cell's text with
            ' end-of-cell marks, so filterWordTableText is applied before comparing.
            Assert.Equal("成果1", filterWordTableText(tables(1).Cell(2, 1).Range.Text))
            Assert.Equal("成果14", filterWordTableText(tables(2).Cell(2, 1).Range.Text))
            Assert.Equal("奖项14", filterWordTableText(tables(2).Cell(2, 3).Range.Text))

            ' The window saved the document: the file holds the same rows.
            g_doc = Reopen(doc)
            ' Reading the reopened file proves the window saved the document itself.
            tables = New BookMarksRange("本项目成果曾获科技奖励情况", "六、完成人情况表").Tables()
            Assert.Equal("成果14", filterWordTableText(tables(2).Cell(2, 1).Range.Text))
            ' g_doc is set back to the document the window was opened on before the window is
            ' closed.
            g_doc = doc
        Finally
            CloseWindow(form)
        End Try
    End Sub

    <Fact>
    Public Sub TheCodeTreeFillsSingleAndMultipleChoiceFields()
        Dim doc = OpenTemplate("2")
        Call New PeltaFenCom().test2(doc, "2")
        Dim form As FrmRecommendation = g_form
        Try
            ' The window opens on its first section, the base info.
            Dim info As UcCommonBaseInfo = form.pnlContent.Controls(0)
            form.btnEdit.PerformClick()
            ' Single choice: a click on a code writes its name into the field and the code beside it.
            Raise(info.txtSubject1, "OnGotFocus")
            form.tvCode.Focus()
            ' Code 14030 sits under the second root node and is looked up by its key.
            form.tvCode.SelectedNode = form.tvCode.Nodes(1).Nodes("14030")
            Assert.Equal("光学", info.txtSubject1.Text)
            Assert.Equal("14030", info.txtCode1.Text)
            ' 查询 lists the codes whose name or code holds the text.
            form.txtQuery.Text = "代数"
            form.btnQuery.PerformClick()
            ' The query leaves a single node, whose text is the code and the name joined by a
            ' dash.
            Assert.Equal("11014-代数学", form.tvCode.Nodes.Cast(Of TreeNode)().Single().Text)
            ' Multiple choice (task source): checking a node checks the codes under it.
            Raise(info.txtSource, "OnClick")
            Assert.True(form.tvCode.CheckBoxes)
            form.tvCode.Nodes("B").Checked = True
            form.tvCode.Nodes("D").Checked = True
            ' Checking D checks D1 and D2 below it. Each checked leaf is written as code-name
            ' followed by ";", and D itself is not listed, while the codes are joined by ",".
            Assert.Equal("B-部委计划;D1-国家自然科学基金;D2-其他基金;", info.txtSource.Text)
            Assert.Equal("B,D1,D2", info.lblSourceCode.Text)
            Assert.Equal(info.txtSource.Text, g_multipleChooseStr)
        Finally
            CloseWindow(form)
        End Try
    End Sub

    <Fact>
    Public Sub APickedCodeStaysWhenTheNextFieldTakesFocus()
        Dim doc = OpenTemplate("2")
        Call New PeltaFenCom().test2(doc, "2")
        Dim form As FrmRecommendation = g_form
        Try
            Dim info As UcCommonBaseInfo = form.pnlContent.Controls(0)
            form.btnEdit.PerformClick()
            ' Code 1 of the publish list is 是.
            Pick(form, info.txtPublish, "1")
            ' The next field empties the tree, which selects another node by itself.
            info.txtSecrecyLevel.Focus()
            ' The tree is emptied and selects a node by itself, yet the earlier pick is not
            ' overwritten, and the new field becomes the target.
            Assert.Equal("是", info.txtPublish.Text)
            Assert.Equal("1", info.lblPublishCode.Text)
            Assert.Same(info.txtSecrecyLevel, selectedCtrl)
        Finally
            CloseWindow(form)
        End Try
    End Sub

    <Fact>
    Public Sub UnitsWithTheSameCodesAreEachSavedWithThem()
        Dim doc = OpenTemplate("2")
        Call New PeltaFenCom().test2(doc, "2")
        Dim form As FrmRecommendation = g_form
        Try
            form.tvContent.SelectedNode = AllNodes(form.tvContent.Nodes).First(Function(n) n.Text = "七、完成单位情况表")
            Dim unit As UcCommonCompleteUnit = form.pnlContent.Controls(0)
            form.btnEdit.PerformClick()
            ' Both units get the same place code 11 and nature code 1.
            For i = 1 To 2
                If i > 1 Then form.btnAdd.PerformClick()
                unit.txtCompany.Text = "单位" & i
                Pick(form, unit.txtCompanyAddress, "11")
                Pick(form, unit.txtCompanyNature, "1")
                unit.txtLinkman.Text = "李四"
                unit.txtLinkPhone.Text = "010-12345678"
                unit.txtMobileTelephone.Text = "13800000000"
                unit.txtEmail.Text = "a@b.cn"
            Next
            Using dialogs As New Dialogs()
                ' A click on 保存 takes the focus from the code tree first.
                form.btnSave.Focus()
                form.btnSave.PerformClick()
                Assert.Empty(dialogs.Messages)
            End Using
            For Each table In New BookMarksRange("七、完成单位情况表", "八、推荐单位意见").Tables()
                ' Each unit's table holds both codes in column 5: the place code in row 1 and the
                ' nature code in row 2.
                Assert.Equal("11", filterWordTableText(table.Rows(1).Cells(5).Range.Text))
                Assert.Equal("1", filterWordTableText(table.Rows(2).Cells(5).Range.Text))
            Next
            ' A unit table whose rank was emptied in Word is skipped and the next one still loads.
            Dim first = New BookMarksRange("七、完成单位情况表", "八、推荐单位意见").Tables()(1)
            ' This empties the rank cell of the first unit table directly in Word.
            first.Cell(2, 2).Range.Text = ""
            Using dialogs As New Dialogs()
                ' Cancel reloads the rows from the document and raises no message, so only 单位2
                ' loads.
                unit.Cancel()
                Assert.Empty(dialogs.Messages)
            End Using
            Assert.Equal("单位2", unit.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single().Cells(1).Value)
        Finally
            CloseWindow(form)
        End Try
    End Sub

    <Fact>
    Public Sub TheStandardsPanelStaysOpenWhileItsBoxesAreFilledAndTotalsOnLeaving()
        Dim doc = OpenTemplate("2")
        Call New PeltaFenCom().test2(doc, "2")
        Dim form As FrmRecommendation = g_form
        Try
            Dim info As UcCommonBaseInfo = form.pnlContent.Controls(0)
            form.btnEdit.PerformClick()
            ' The focus and the click on the property-right box open the standards panel.
            info.txtPropertyRight.Focus()
            Raise(info.txtPropertyRight, "OnClick")
            For Each box In {info.txtInternationalStandard, info.txtEnterpriseStandard}
                ' Moving between the panel's own boxes keeps the panel open.
                box.Focus()
                Assert.True(info.pnlStandard.Visible)
                box.Text = "2"
            Next
            info.txtChineseName.Focus()
            Assert.False(info.pnlStandard.Visible)
            ' Leaving the panel for another field closes it and writes the total, 2 + 2 = 4, into
            ' the property-right box.
            Assert.Equal("4", info.txtPropertyRight.Text)
            ' The key filter lets a box take ten digits.
            info.txtPropertyRight.Focus()
            Raise(info.txtPropertyRight, "OnClick")
            info.txtNationalStandard.Focus()
            ' Ten nines plus the two 2s already in the panel give 9999999999 + 4 = 10000000003,
            ' which is beyond the Integer range.
            info.txtNationalStandard.Text = "9999999999"
            Using dialogs As New Dialogs()
                ' Dialogs closes any message box the focus change opens.
                info.txtChineseName.Focus()
            End Using
            Assert.Equal("10000000003", info.txtPropertyRight.Text)
        Finally
            CloseWindow(form)
        End Try
    End Sub

    <Fact>
    Public Sub AnEmptiedYearlyAmountCountsAsZeroWhenTheBenefitBoxIsClicked()
        Dim doc = OpenTemplate("2")
        Call New PeltaFenCom().test2(doc, "2")
        Dim form As FrmRecommendation = g_form
        Try
            form.tvContent.SelectedNode = AllNodes(form.tvContent.Nodes).First(Function(n) n.Text = "经济效益")
            Dim effect As UcCommonEffectiveness = form.pnlContent.Controls(0)
            form.btnEdit.PerformClick()
            ' The benefit section is clicked as a person would, so its click handlers run.
            Raise(effect.txt2011C1, "OnClick")
            effect.txt2011C1.Text = ""
            Raise(effect.txtBenefit, "OnClick")
            ' The emptied year amount is rewritten as 0.00 when the benefit box is clicked.
            Assert.Equal("0.00", effect.txt2011C1.Text)
        Finally
            CloseWindow(form)
        End Try
    End Sub

    <Fact>
    Public Sub ClosingWhileASectionIsEditedIsRefused()
        Dim doc = OpenTemplate("A")
        Call New PeltaFenCom().test3(doc, "A")
        Dim form As FrmRecommendation = g_form
        ' The first section is put into edit, and then the second node is selected.
        form.tvContent.SelectedNode = form.tvContent.Nodes(0)
        form.btnEdit.PerformClick()
        form.tvContent.SelectedNode = form.tvContent.Nodes(1)
        Using dialogs As New Dialogs()
            ' The close is refused with a message naming the section being edited. Selection
            ' returns to that section's node, and the section stays in edit.
            form.Close()
            Assert.StartsWith("《一、项目基本情况》正在编辑中", dialogs.Messages.Single())
        End Using
        Assert.Same(form, g_form)
        Assert.Same(form.tvContent.Nodes(0), form.tvContent.SelectedNode)
        Assert.Equal("取消", form.btnEdit.Text)
        ' Clicking 取消 ends the edit, so the second Close succeeds and clears g_form.
        form.btnEdit.PerformClick()
        form.Close()
        Assert.Null(g_form)
    End Sub

    ''' <summary>Closes the window even when a failed test left a section in edit.</summary>
    Private Shared Sub CloseWindow(form As Form)
        Using dialogs As New Dialogs()
            ' Dialogs closes any message box that Close opens, so a refused close cannot hang the
            ' test.
            form.Close()
        End Using
    End Sub

    ''' <summary>Enters a code field and clicks a code in the window's code tree, as a person does.</summary>
    Private Shared Sub Pick(form As FrmRecommendation, field As Control, code As String)
        ' Focusing the field makes it the target and loads its codes. Focusing the tree and then
        ' selecting the node found by key mirrors a person's click.
        field.Focus()
        form.tvCode.Focus()
        form.tvCode.SelectedNode = form.tvCode.Nodes.Find(code, True)(0)
    End Sub

    ''' <summary>Raises a control's event as a person's click or focus would.</summary>
    Private Shared Sub Raise(control As Control, method As String)
        ' The On* methods are protected, so they are invoked by reflection to raise the event.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Shared Function AllNodes(nodes As TreeNodeCollection) As List(Of TreeNode)
        ' The nodes are listed depth first, each parent before its children.
        Dim list As New List(Of TreeNode)
        For Each node As TreeNode In nodes
            list.Add(node)
            list.AddRange(AllNodes(node.Nodes))
        Next
        Return list
    End Function
End Class

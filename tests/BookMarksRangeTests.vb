Imports Microsoft.Office.Interop

' Table sections (BookMarksRange) grow and shrink page by page on the stand-in templates; the
' page limits of DoCheck (PageCompute) count a section's pages.
Public Class BookMarksRangeTests

    <Fact>
    Public Sub TableSectionGrowsByPagesAndShrinksBack()
        OpenTemplate("B")
        ' Each range runs from its section's heading bookmark to the next section's heading.
        Dim human As New BookMarksRange("六、主要完成人情况表", "七、主要完成单位情况表")
        Dim unit As New BookMarksRange("七、主要完成单位情况表", "八、推荐单位意见")
        ' CopyAndPaste(2) adds two copies of the section's page table, which gives 3 tables.
        human.CopyAndPaste(2)
        Assert.Equal(3, human.Tables().Count)
        ' Tables() is indexed from 1, so index 3 is the last copy, which keeps the template
        ' table's 14 rows.
        Assert.Equal(14, human.Tables()(3).Rows.Count)
        ' Growing one section leaves the next section's table count unchanged.
        Assert.Equal(1, unit.Tables().Count)
        ' Delete returns the section to its single table and keeps its heading bookmark.
        human.Delete()
        Assert.Equal(1, human.Tables().Count)
        Assert.Equal(1, unit.Tables().Count)
        Assert.True(g_doc.Bookmarks.Exists("六、主要完成人情况表"))
    End Sub

    <Fact>
    Public Sub AwardsFillCopiedTablesAndSurviveSaveAndReopen()
        Dim doc As Word.Document = OpenTemplate("2")
        Dim award As New UcCommonWinAward("本项目成果曾获科技奖励情况", "六、完成人情况表")
        For i = 1 To 14
            award.Add()
            award.txtName.Text = "成果" & i
            award.txtAward.Text = "科技进步奖"
        Next
        Assert.True(award.Save())
        doc.Save()
        ' The reopened document is assigned to g_doc because the section code reads g_doc.
        g_doc = Reopen(doc)
        Assert.Equal(2, New BookMarksRange("本项目成果曾获科技奖励情况", "六、完成人情况表").Tables().Count)
        Dim awards = New WinAward().GetBeanByWord("本项目成果曾获科技奖励情况", "六、完成人情况表")
        Assert.Equal(14, awards.Count)
        Assert.Equal("成果14", awards(13).WinningName)
        ' Numbering continues across tables: the 14th award, which sits in the second table, has
        ' No 14.
        Assert.Equal(14, awards(13).No)

        award = New UcCommonWinAward("本项目成果曾获科技奖励情况", "六、完成人情况表")
        ' A new control loads the 14 saved rows, and Del removes one of them.
        award.Del()
        Assert.True(award.Save())
        Assert.Equal(1, New BookMarksRange("本项目成果曾获科技奖励情况", "六、完成人情况表").Tables().Count)
        ' The 13 rows left fit in one table, so Save deletes the copied table.
        Assert.Equal(13, New WinAward().GetBeanByWord("本项目成果曾获科技奖励情况", "六、完成人情况表").Count)
    End Sub

    <Fact>
    Public Sub PageComputeCountsTheGrownSection()
        Dim doc As Word.Document = OpenTemplate("C")
        ' As the template stands, section 4 counts one page.
        Assert.Equal(1, New PageCompute(4, 5).diffPage())
        Assert.Equal(1, New PageCompute(6, 7).diffPage())
        ' 主要科技创新 written over six pages of section 4.
        Dim docFile As String = Path.Combine(doc.Path, doc.Name)
        ' The heading followed by five repeats of a page break and a paragraph gives 1 + 5 = 6
        ' pages.
        Dim sixPages As String = "P 三、主要科技创新（续）" & String.Concat(Enumerable.Repeat(vbLf & "PAGE" & vbLf & "P 正文", 5))
        ' The template file is edited as text and then reopened.
        File.WriteAllText(docFile, File.ReadAllText(docFile).Replace("P 三、主要科技创新（续）", sixPages))
        g_doc = Reopen(doc)
        Assert.Equal(6, New PageCompute(4, 5).diffPage())
        ' Only section 4 grew; section 6 still counts one page.
        Assert.Equal(1, New PageCompute(6, 7).diffPage())
    End Sub
End Class

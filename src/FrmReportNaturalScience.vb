''' <summary>
''' 国家自然科学奖推荐书（"A"）。
''' </summary>
Public Class FrmReportNaturalScience
    Inherits FrmRecommendation

    ''' <summary>
    ''' There is no 六 section and no award section. The tree goes from the 五 group to 七, and only
    ''' the person and unit tables get the row-counting state.
    ''' </summary>
    Protected Overrides Sub AddSections()
        Text = "国家自然科学奖推荐书"
        AddSection("一、项目基本情况", New UcReportNaturalScienceBaseInfo())
        AddWordSection("二、项目简介", "项目简介")
        AddWordSection("三、重要科学发现", "重要科学发现")
        AddWordSection("四、第三方评价", "第三方评价")
        ' This untagged group holds three Word-filled children, each leading to the bookmark named
        ' as its title.
        Dim papers As TreeNode = tvContent.Nodes.Add("五、论文专著目录")
        AddWordSection("代表性论文专著目录", "代表性论文专著目录", papers)
        AddWordSection("主要论文专著目录", "主要论文专著目录", papers)
        AddWordSection("代表性论文专著被他人引用情况", "代表性论文专著被他人引用情况", papers)
        AddSection("七、主要完成人情况表", New UcCommonCompleteHuman("七、主要完成人情况表", "八、完成单位情况表"))
        AddSection("八、完成单位情况表", New UcCommonCompleteUnit("八、完成单位情况表", "九、推荐单位意见"))
        AddWordSection("九、推荐单位意见", "推荐意见")
    End Sub
End Class

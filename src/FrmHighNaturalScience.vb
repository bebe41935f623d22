''' <summary>
''' 高等学校自然科学奖推荐书（"1"）。
''' </summary>
Public Class FrmHighNaturalScience
    Inherits FrmRecommendation

    ''' <summary>
    ''' Runs from the base constructor. Each AddSection call takes the next _UCTables key, so this
    ''' order fixes both the keys and the tree, and the first section added is the one shown on
    ''' opening.
    ''' </summary>
    Protected Overrides Sub AddSections()
        Text = "高等学校自然科学奖推荐书"
        AddSection("一、项目基本情况", New UcHighNaturalScienceBaseInfo())
        AddWordSection("二、项目简介", "项目简介")
        AddWordSection("三、重要科学发现", "重要科学发现")
        AddWordSection("四、第三方评价", "第三方评价")
        ' This group node has no Tag, so selecting it shows nothing; only its two children open
        ' sections.
        Dim papers As TreeNode = tvContent.Nodes.Add("五、代表性论文、专著目录")
        AddWordSection("代表性论文、专著", "代表性论文、专著", papers)
        AddWordSection("代表性论文被他人引用", "代表性论文被他人引用", papers)
        AddSection("六、本项目成果曾获科技奖励情况", New UcCommonWinAward("本项目成果曾获科技奖励情况", "七、完成人情况表"))
        AddSection("七、完成人情况表", New UcCommonCompleteHuman("七、完成人情况表", "八、完成单位情况表"))
        AddSection("八、完成单位情况表", New UcCommonCompleteUnit("八、完成单位情况表", "九、推荐单位意见"))
        AddWordSection("九、推荐单位意见", "推荐意见")
    End Sub
End Class

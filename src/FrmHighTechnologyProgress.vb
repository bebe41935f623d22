''' <summary>
''' 高等学校科技进步奖推荐书（"3"，及标题另设的推广类"4"）。
''' </summary>
Public Class FrmHighTechnologyProgress
    Inherits FrmRecommendation

    ''' <summary>
    ''' Each call takes the next _UCTables key in order, and the base-info section is shown first.
    ''' </summary>
    Protected Overrides Sub AddSections()
        Text = "高等学校科技进步奖推荐书"
        AddSection("一、项目基本情况", New UcHighTechnologyProgressBaseInfo())
        AddWordSection("二、项目简介", "项目简介")
        ' UcCommonTechnologicalInnovation is registered with NothingEvent, the same state as the
        ' Word-filled sections, so its section shows no edit buttons.
        AddSection("三、主要科技创新", New UcCommonTechnologicalInnovation())
        Dim comments As TreeNode = tvContent.Nodes.Add("四、第三方评价和应用情况")
        AddWordSection("第三方评价和应用情况", "第三方评价和应用情况", comments)
        ' This passes Nothing and True where the technical invention forms pass only the title.
        ' The section still gets the one-record EditEvent state.
        AddSection("经济效益", New UcCommonEffectiveness("经济效益", Nothing, True), comments)
        AddSection("五、本项目成果曾获科技奖励情况", New UcCommonWinAward("本项目成果曾获科技奖励情况", "六、完成人情况表"))
        AddSection("六、完成人情况表", New UcCommonCompleteHuman("六、完成人情况表", "七、完成单位情况表"))
        AddSection("七、完成单位情况表", New UcCommonCompleteUnit("七、完成单位情况表", "八、推荐单位意见"))
        AddWordSection("八、推荐单位意见", "推荐意见")
        AddSection("九、主要知识产权证明目录", New UcCommonIntellectualProperty("主要知识产权证明目录", "主要附件"))
    End Sub
End Class

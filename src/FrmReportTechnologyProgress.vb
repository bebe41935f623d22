''' <summary>
''' 国家科学技术进步奖推荐书（"C"）。
''' </summary>
Public Class FrmReportTechnologyProgress
    Inherits FrmRecommendation

    ''' <summary>
    ''' Each AddSection call takes the next key, so the tree follows this order and the base-info
    ''' section is shown first.
    ''' </summary>
    Protected Overrides Sub AddSections()
        Text = "国家科学技术进步奖推荐书"
        AddSection("一、项目基本情况", New UcReportTechnologyProgressBaseInfo())
        AddWordSection("二、项目简介", "项目简介")
        ' This section is registered with NothingEvent like the Word-filled sections, so it shows
        ' no edit buttons.
        AddSection("三、主要科技创新", New UcCommonTechnologicalInnovation())
        Dim comments As TreeNode = tvContent.Nodes.Add("四、第三方评价和应用情况")
        AddWordSection("第三方评价和应用情况", "第三方评价和应用情况", comments)
        ' This passes Nothing and True, as the 高等学校 progress form does. The section is still
        ' registered with the one-record EditEvent state.
        AddSection("经济效益", New UcCommonEffectiveness("经济效益", Nothing, True), comments)
        AddSection("五、本项目成果曾获科技奖励情况", New UcCommonWinAward("五、本项目成果曾获科技奖励情况", "六、主要完成人情况表"))
        AddSection("六、主要完成人情况表", New UcCommonCompleteHuman("六、主要完成人情况表", "七、主要完成单位情况表"))
        AddSection("七、主要完成单位情况表", New UcCommonCompleteUnit("七、主要完成单位情况表", "八、推荐单位意见"))
        AddWordSection("八、推荐单位意见", "推荐意见")
        AddSection("九、主要知识产权证明目录", New UcCommonIntellectualProperty("九、主要知识产权证明目录", "十、主要附件"))
    End Sub
End Class

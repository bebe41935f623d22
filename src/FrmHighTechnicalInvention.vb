''' <summary>
''' 高等学校技术发明奖推荐书（"2"）。
''' </summary>
Public Class FrmHighTechnicalInvention
    Inherits FrmRecommendation

    ''' <summary>
    ''' UcCommonBaseInfo keeps no rows: its Add reports success and GetRowsCount returns 0. It is
    ''' registered with the one-record EditEvent state.
    ''' </summary>
    Protected Overrides Sub AddSections()
        Text = "高等学校技术发明奖推荐书"
        AddSection("一、项目基本情况", New UcCommonBaseInfo())
        AddWordSection("二、项目简介", "项目简介")
        AddWordSection("三、主要技术发明", "主要技术发明")
        ' This untagged group node only holds its children and shows nothing when selected.
        Dim comments As TreeNode = tvContent.Nodes.Add("四、第三方评价和应用情况")
        AddWordSection("第三方评价和应用情况", "第三方评价和应用情况", comments)
        AddSection("经济效益", New UcCommonEffectiveness("经济效益"), comments)
        AddSection("五、本项目成果曾获科技奖励情况", New UcCommonWinAward("本项目成果曾获科技奖励情况", "六、完成人情况表"))
        AddSection("六、完成人情况表", New UcCommonCompleteHuman("六、完成人情况表", "七、完成单位情况表"))
        AddSection("七、完成单位情况表", New UcCommonCompleteUnit("七、完成单位情况表", "八、推荐单位意见"))
        AddWordSection("八、推荐单位意见", "推荐意见")
        ' This is added after the Word-filled 推荐意见 section, so it takes the last key and ends the
        ' tree.
        AddSection("九、主要知识产权证明目录", New UcCommonIntellectualProperty("主要知识产权证明目录", "主要附件"))
    End Sub
End Class

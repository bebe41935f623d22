' 一、项目基本情况: the base-info sections, hosted as an entry window holds them (src/Uc*BaseInfo.vb).
Public Class BaseInfoTests

    ''' <summary>Opens the doc type's template and shows a new section control at content key 0.</summary>
    Private Shared Function Host(Of T As {Control, IUserControl, New})(docType As String, form As Form) As T
        OpenTemplate(docType)
        g_tvCode = New TreeView()
        g_btnQuery = New Button()
        g_lblHint = New Label()
        ' The control is added to a shown form because Focus, which Pick relies on, only succeeds
        ' on a visible control.
        Dim uc As New T()
        form.Controls.Add(uc)
        form.Show()
        ' Both tables are replaced by ones holding just this control at key 0.
        _UCTables = New Dictionary(Of Integer, IUserControl) From {{0, uc}}
        _UCStateTables = New Dictionary(Of Integer, IButtonEvent) From {{0, New EditEvent(New Button(), New Button(), New Button(), New Button(), New Button(), New Button())}}
        _CurrentUCIndex = 0
        ' FindMyState runs after both tables hold key 0 and before Edit, in the order the section
        ' code expects.
        _UCStateTables(0).FindMyState()
        uc.Edit()
        Return uc
    End Function

    Private Shared Function Box(uc As Control, name As String) As TextBox
        ' This throws if no control has that name, or if the control found is not a TextBox.
        Return CType(uc.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>Focuses a code field and clicks the code's node, as the window's code tree does.</summary>
    Private Shared Sub Pick(uc As Control, name As String, code As String)
        ' Focusing the field makes it selectedCtrl and fills g_tvCode with its code list, which
        ' the next line searches.
        Box(uc, name).Focus()
        ' Find with True searches the whole tree by key, so nested codes such as 14030 are found.
        Dim node As TreeNode = g_tvCode.Nodes.Find(code, True)(0)
        selectedCtrl.Text = CStr(node.Tag)
        selectedCtrl2.Text = node.Name
    End Sub

    ''' <summary>The required fields both sections share, filled validly.</summary>
    Private Shared Sub FillRequired(uc As Control)
        ' These control names are shared by both high-level sections tested here.
        Box(uc, "txtChineseName").Text = "量子光学新方法"
        Box(uc, "txtEnglishName").Text = "New methods of quantum optics"
        Box(uc, "txtSubHeading").Text = "光学；量子"
        Box(uc, "txtRecNo").Text = "0001-105"
        Box(uc, "txtResultsNo").Text = "360-14-20020019"
        ' Code fields go through Pick so that their code companions are filled as well.
        Pick(uc, "txtRecUnit", "0001")
        Pick(uc, "txtSubject1", "14030")
        Pick(uc, "txtReviewGroup", "04")
        ' The task source is typed as text, without picking a code.
        Box(uc, "txtSource").Text = "D1-国家自然科学基金"
    End Sub

    <Fact>
    Public Sub HighNaturalScienceSaveWritesBookmarksAndCodesAndAReloadShowsThem()
        Using form As New Form(), dialogs As New Dialogs()
            Dim uc = Host(Of UcHighNaturalScienceBaseInfo)("1", form)
            FillRequired(uc)
            ' Only the start date is set here.
            uc.txtStartTime.Text = "2010-01-01"
            Assert.True(uc.Save())
            ' An empty Messages list confirms that no message box opened during Save.
            Assert.Empty(dialogs.Messages)
            Assert.Equal("量子光学新方法", GetBookmarkContent("项目名称中文名"))
            ' Review group 04 is stored as its name, 信息科学, in one bookmark and as its code, 04, in
            ' another.
            Assert.Equal("信息科学", GetBookmarkContent("学科评审组名称"))
            Assert.Equal("04", GetBookmarkContent("学科评审组代码"))
            Assert.Equal("光学", GetBookmarkContent("学科分类名称1"))
            Assert.Equal("14030", GetBookmarkContent("学科分类代码1"))
            Assert.Equal("0001", GetBookmarkContent("学校代码"))
            Assert.False(uc.txtChineseName.Enabled)
            ' A fresh control reads the saved values back from the document.
            Dim again As New UcHighNaturalScienceBaseInfo()
            Assert.Equal("信息科学", again.txtReviewGroup.Text)
            Assert.Equal("04", again.lblReviewGroup.Text)
            Assert.Equal("2010-01-01", again.txtStartTime.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HighNaturalScienceSaveRefusesEmptyFieldsAndBadDatesWritingNothing()
        Using form As New Form(), dialogs As New Dialogs()
            Dim uc = Host(Of UcHighNaturalScienceBaseInfo)("1", form)
            FillRequired(uc)
            ' The first refusal comes from the empty review group.
            uc.txtReviewGroup.Text = ""
            Assert.False(uc.Save())
            uc.txtReviewGroup.Text = "信息科学"
            ' 2015 is not a leap year, so 2015-02-29 fails the date check.
            uc.txtStartTime.Text = "2015-02-29"
            Assert.False(uc.Save())
            ' Both dates are now valid, but the start (2016-01-01) is later than the completion
            ' (2015-01-01), which gives the third message.
            uc.txtStartTime.Text = "2016-01-01"
            uc.txtComplete.Text = "2015-01-01"
            Assert.False(uc.Save())
            Assert.Equal({"学科评审组 不能为空", "起始时间 格式不正确 如：2014-01-01", "起始时间大于完成时间，请重新填写"}, dialogs.Messages)
            ' None of the three refused saves wrote the name bookmark, so it stays as empty as the
            ' template left it.
            Assert.Equal("", GetBookmarkContent("项目名称中文名"))
            Assert.True(uc.txtChineseName.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub HighPatentSaveWritesBookmarksAndCodesAndAReloadShowsThem()
        Using form As New Form(), dialogs As New Dialogs()
            ' Type 5 adds the publish, secrecy and industry code fields to the shared ones.
            Dim uc = Host(Of UcHighPatentBaseInfo)("5", form)
            FillRequired(uc)
            Pick(uc, "txtPublish", "1")
            Pick(uc, "txtSecrecyLevel", "9")
            Pick(uc, "txtIndustry", "A")
            Assert.True(uc.Save())
            Assert.Empty(dialogs.Messages)
            Assert.Equal("New methods of quantum optics", GetBookmarkContent("项目名称英文名"))
            ' Industry code A is stored with its name, 农、林、牧、渔业.
            Assert.Equal("农、林、牧、渔业", GetBookmarkContent("所属国民经济行业"))
            Assert.Equal("A", GetBookmarkContent("所属国民经济行业代码"))
            Assert.Equal("9", GetBookmarkContent("项目密级代码"))
            Assert.False(uc.txtChineseName.Enabled)
            Dim again As New UcHighPatentBaseInfo()
            Assert.Equal("农、林、牧、渔业", again.txtIndustry.Text)
            Assert.Equal("1", again.lblPublishCode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HighPatentSaveRefusesEmptyFieldsAndASecretProjectWithoutTerm()
        Using form As New Form(), dialogs As New Dialogs()
            Dim uc = Host(Of UcHighPatentBaseInfo)("5", form)
            FillRequired(uc)
            ' Publish is still empty, so this Save refuses with the first message.
            Assert.False(uc.Save())
            Pick(uc, "txtPublish", "1")
            ' Secrecy level 1, unlike level 9 in the previous test, requires a term of more than
            ' zero years.
            Pick(uc, "txtSecrecyLevel", "1")
            Assert.False(uc.Save())
            uc.nudSecrecyTerm.Value = 10
            ' The term is now 10, so only the secret date fails: month 13 is not valid.
            uc.txtSecretDate.Text = "2015-13-01"
            Assert.False(uc.Save())
            Assert.Equal({"项目名称可否公布 不能为空", "保密期限 不能为0年", "定密日期 格式不正确 如：2014-01-01"}, dialogs.Messages)
            Assert.Equal("", GetBookmarkContent("项目名称中文名"))
        End Using
    End Sub
End Class

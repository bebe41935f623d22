Imports System.Reflection

' 一、项目基本情况 of doc types 3/4, B and C, driven as an entry window drives it: 编辑, then 保存.
Public Class BaseInfoReportTests

    ''' <summary>Opens the doc type's template and sets up what the entry window sets before it creates its sections.</summary>
    Private Shared Sub OpenForm(docType As String)
        ' Each test rebuilds the module globals the sections read, since tests share them and run
        ' one at a time; any tree, hint label or section tables from an earlier test are replaced.
        TestDocuments.OpenTemplate(docType)
        g_tvCode = New TreeView()
        g_btnQuery = New Button()
        g_lblHint = New Label()
        _UCTables = New Dictionary(Of Integer, IUserControl)
        _UCStateTables = New Dictionary(Of Integer, IButtonEvent)
        _CurrentUCIndex = 0
    End Sub

    ''' <summary>
    ''' Registers the control at content key 0 with an EditEvent over six fresh buttons. FindMyState
    ''' runs only after both tables hold key 0, the key _CurrentUCIndex points at. The control comes
    ''' back typed as IUserControl so the caller can call Edit on it.
    ''' </summary>
    Private Shared Function Show(uc As UserControl) As IUserControl
        _UCTables(0) = uc
        _UCStateTables(0) = New EditEvent(New Button(), New Button(), New Button(), New Button(), New Button(), New Button())
        _UCStateTables(0).FindMyState()
        Return uc
    End Function

    ''' <summary>Fills the fields every one of the three controls requires; code fields as the code tree leaves them.</summary>
    Private Shared Sub FillRequired(uc As UserControl, ParamArray more() As String)
        ' The list alternates control name and text, and each code label is paired with its name
        ' field; for example, "txtRecUnit" gets "某大学" and "lblRecUnitCode" gets "1001".
        Dim values As New List(Of String) From {
            "txtChineseName", "新型材料", "txtEnglishName", "New Material", "txtSubHeading", "材料", "txtRecNo", "1001-C01",
            "txtRecUnit", "某大学", "lblRecUnitCode", "1001", "txtPublish", "是", "lblPublishCode", "1",
            "txtSecrecyLevel", "非密", "lblSecrecyLevelCode", "9", "txtSubject1", "材料科学", "txtCode1", "430",
            "txtReviewGroup", "材料", "lblReviewGroup", "06", "txtIndustry", "制造业", "lblIndustryCode", "C",
            "txtSource", "E-企业", "lblSourceCode", "E"}
        ' The caller's pairs come after the defaults, so a name repeated there is set twice and
        ' its later text wins.
        values.AddRange(more)
        ' Index i is a control name and i + 1 is its text. An odd count makes values(i + 1) go out
        ' of range, and a missing control makes Find(...)(0) throw.
        For i As Integer = 0 To values.Count - 1 Step 2
            uc.Controls.Find(values(i), True)(0).Text = values(i + 1)
        Next
    End Sub

    <Fact>
    Public Sub SaveWritesTheBookmarksAndANewControlShowsThem()
        OpenForm("B")
        Dim uc As New UcReportTechnicalInventionBaseInfo()
        ' Edit enables the fields, and the next line checks that.
        Show(uc).Edit()
        Assert.True(uc.txtChineseName.Enabled)
        ' Type B also requires the national review group with its code, plus a start and a
        ' completion date.
        FillRequired(uc, "txtCountryReviewGroup", "材料科学", "lblCountryReviewGroup", "07", "txtStartTime", "2014-01-01", "txtComplete", "2015-06-30")
        ' Dialogs closes any message box Save opens, so a refusal cannot block the test.
        Using New Dialogs()
            Assert.True(CType(uc, IUserControl).Save())
        End Using
        ' A successful Save leaves edit mode and disables the fields again.
        Assert.False(uc.txtChineseName.Enabled)
        Assert.Equal("新型材料", GetBookmarkContent("项目名称中文名"))
        ' The Chinese name is written to both the 项目名称中文名 and the 项目名称 bookmarks.
        Assert.Equal("新型材料", GetBookmarkContent("项目名称"))
        Assert.Equal("07", GetBookmarkContent("国家奖学科评审组代码"))
        Assert.Equal("2015-06-30", GetBookmarkContent("完成"))
        ' A newly constructed control shows what the document now holds, so these asserts read
        ' back the saved bookmarks.
        Dim again As New UcReportTechnicalInventionBaseInfo()
        Assert.Equal("新型材料", again.txtChineseName.Text)
        Assert.Equal("材料科学", again.txtCountryReviewGroup.Text)
        Assert.Equal("2015-06-30", again.txtComplete.Text)
    End Sub

    <Fact>
    Public Sub SaveRefusesAnEmptyRequiredFieldOrABadDateAndWritesNothing()
        OpenForm("C")
        Dim uc As New UcReportTechnologyProgressBaseInfo()
        Show(uc).Edit()
        ' The value is captured first so the check does not depend on what the template holds.
        Dim before As String = GetBookmarkContent("项目名称中文名")
        FillRequired(uc, "txtAwardCls", "一等奖", "lblAwardClsCode", "1")
        Using dialogs As New Dialogs()
            ' The national review group is still empty here, so this Save must refuse.
            Assert.False(CType(uc, IUserControl).Save())
            uc.txtCountryReviewGroup.Text = "材料科学"
            ' 2015-02-30 has the right shape but is not a real date, so the second Save refuses on
            ' format.
            uc.txtStartTime.Text = "2015-02-30"
            Assert.False(CType(uc, IUserControl).Save())
            ' Each refused Save adds exactly one message, in order.
            Assert.Equal({"国家奖学科评审组 不能为空", "起始时间 格式不正确 如：2014-01-01"}, dialogs.Messages.ToArray())
        End Using
        Assert.Equal(before, GetBookmarkContent("项目名称中文名"))
        Assert.True(uc.txtChineseName.Enabled)
    End Sub

    <Fact>
    Public Sub TypeCTakesItsAwardClassFromTheCodeTreeAndSaves()
        OpenForm("C")
        Dim uc As New UcReportTechnologyProgressBaseInfo()
        Show(uc).Edit()
        FillRequired(uc, "txtCountryReviewGroup", "材料科学", "lblCountryReviewGroup", "07")
        ' The control is never shown, so the protected OnGotFocus is invoked by reflection;
        ' entering the field makes it selectedCtrl.
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(uc.txtAwardCls, {EventArgs.Empty})
        Assert.Same(uc.txtAwardCls, selectedCtrl)
        ' Nodes("2") looks a node up by its key, which is the code. Its Tag holds the name (二等奖)
        ' and its Name holds the code.
        Dim node As TreeNode = g_tvCode.Nodes("2")
        ' These two lines do what a click on the code tree does: the name goes into the field and
        ' the code into its companion, selectedCtrl2.
        selectedCtrl.Text = node.Tag
        selectedCtrl2.Text = node.Name
        Using New Dialogs()
            Assert.True(CType(uc, IUserControl).Save())
        End Using
        Assert.Equal("二等奖", GetBookmarkContent("奖励类别"))
        Assert.Equal("2", GetBookmarkContent("奖励类别代码"))
    End Sub

    <Fact>
    Public Sub ACodeFieldFilledFromTheCodeTreeStoresNameAndCode()
        OpenForm("3")
        Dim uc As New UcHighTechnologyProgressBaseInfo()
        Show(uc).Edit()
        ' Type 3 also requires txtResultsNo.
        FillRequired(uc, "txtResultsNo", "360-14-20020019")
        ' Entering the field loads its code list; a click on a node fills the field and its code, as the window's code tree does.
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(uc.txtAwardCls, {EventArgs.Empty})
        Assert.Same(uc.txtAwardCls, selectedCtrl)
        ' The first node of the award-class list is 一等奖 with code 1.
        Dim node As TreeNode = g_tvCode.Nodes(0)
        selectedCtrl.Text = node.Tag
        selectedCtrl2.Text = node.Name
        ' 学科1 is a tree: only a leaf carries the name.
        GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(uc.txtSubject1, {EventArgs.Empty})
        Assert.Same(uc.txtSubject1, selectedCtrl)
        ' The first root is a group and not a leaf; its first child is the leaf 11014 代数学.
        node = g_tvCode.Nodes(0).Nodes(0)
        selectedCtrl.Text = node.Tag
        selectedCtrl2.Text = node.Name
        Using New Dialogs()
            Assert.True(CType(uc, IUserControl).Save())
        End Using
        Assert.Equal("一等奖", GetBookmarkContent("奖励类别"))
        Assert.Equal("1", GetBookmarkContent("奖励类别代码"))
        Assert.Equal("代数学", GetBookmarkContent("学科分类名称1"))
        Assert.Equal("11014", GetBookmarkContent("学科分类代码1"))
    End Sub
End Class

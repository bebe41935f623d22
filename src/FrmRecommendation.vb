''' <summary>
''' 推荐书填写窗口：左上为推荐书内容目录，左下为标准代码（查询），右边为当前部分的填写区、
''' 编辑/保存/增加/删除/上移/下移按钮及填写提示。每种推荐书只列出自己的部分（AddSections）。
''' </summary>
Partial Public MustInherit Class FrmRecommendation

    ''' <summary>
    ''' Set while CheckAllChildNodes checks the children, so their AfterCheck does not start again.
    ''' </summary>
    Private checkingChildren As Boolean

    Public Sub New()
        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' The sections use these while they are created: code tree, query button and hint label.
        g_tvCode = tvCode
        g_btnQuery = btnQuery
        g_lblHint = lblHint
        _UCTables = New Dictionary(Of Integer, IUserControl)
        _UCStateTables = New Dictionary(Of Integer, IButtonEvent)

        ' Every section is created now, so closing can check each one's state.
        AddSections()
        tvContent.ExpandAll()
        ShowSection(tvContent.Nodes(0))
    End Sub

    ''' <summary>
    ''' Adds this form's sections with AddSection, in the order of the recommendation form.
    ''' </summary>
    Protected MustOverride Sub AddSections()

    ''' <summary>
    ''' Adds a content node for the section (under parent when given) and registers the section
    ''' with its button state under the node's Tag: the text sections that are filled in Word show
    ''' no buttons, the grid sections count their rows, the others edit one record.
    ''' </summary>
    Protected Function AddSection(title As String, section As IUserControl, Optional parent As TreeNode = Nothing) As TreeNode
        Dim key As Integer = _UCTables.Count
        Dim node As TreeNode
        If parent Is Nothing Then
            node = tvContent.Nodes.Add(title)
        Else
            node = parent.Nodes.Add(title)
        End If
        node.Tag = key
        _UCTables.Add(key, section)
        If TypeOf section Is UcEnterWord Or TypeOf section Is UcCommonTechnologicalInnovation Then
            _UCStateTables.Add(key, New NothingEvent(btnEdit, btnSave, btnAdd, btnDel, btnMoveUp, btnMoveDown))
        ElseIf TypeOf section Is UcCommonWinAward Or TypeOf section Is UcCommonCompleteHuman Or TypeOf section Is UcCommonCompleteUnit Or TypeOf section Is UcCommonIntellectualProperty Then
            _UCStateTables.Add(key, New EditInDvEvent(section.GetRowsCount(), btnEdit, btnSave, btnAdd, btnDel, btnMoveUp, btnMoveDown))
        Else
            _UCStateTables.Add(key, New EditEvent(btnEdit, btnSave, btnAdd, btnDel, btnMoveUp, btnMoveDown))
        End If
        Return node
    End Function

    ''' <summary>
    ''' A section that is written directly in the Word document: it only leads there.
    ''' </summary>
    Protected Function AddWordSection(title As String, bookmark As String, Optional parent As TreeNode = Nothing) As TreeNode
        Dim content As String = "《" & title & "》请直接在Word文档中填写。" & Environment.NewLine & "点击""进入Word""，本窗口将关闭，光标定位到文档中的该部分。"
        Return AddSection(title, New UcEnterWord(content, bookmark), parent)
    End Function

    ''' <summary>
    ''' Shows the section of a node that has a Tag; a group node shows nothing new.
    ''' </summary>
    Private Sub ShowSection(node As TreeNode)
        If IsEmpty(node.Tag) Then
            Return
        End If
        pnlContent.Controls.Clear()
        pnlContent.Controls.Add(_UCTables(CInt(node.Tag)))
        tvContent.SelectedNode = node
        _CurrentUCIndex = CInt(node.Tag)
        _UCStateTables(_CurrentUCIndex).FindMyState()
        SetSelectedCtrl(Nothing, Nothing, False, tvCode)
    End Sub

    Private Sub tvContent_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles tvContent.AfterSelect
        If Not IsEmpty(e.Node.Tag) AndAlso CInt(e.Node.Tag) <> _CurrentUCIndex Then
            ShowSection(e.Node)
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit.Click
        ' 编辑: the section enables itself and moves its state on; 取消: it reloads from the document.
        If btnEdit.Text = "编辑" Then
            _UCTables(_CurrentUCIndex).Edit()
        Else
            _UCTables(_CurrentUCIndex).Cancel()
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        If _UCTables(_CurrentUCIndex).Save() Then
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).SaveClick()
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        If _UCTables(_CurrentUCIndex).Add() Then
            _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).AddClick()
        End If
    End Sub

    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDel.Click
        _UCTables(_CurrentUCIndex).Del()
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).DelClick()
    End Sub

    Private Sub btnMoveUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMoveUp.Click
        _UCTables(_CurrentUCIndex).MoveUp()
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).MoveUpClick()
    End Sub

    Private Sub btnMoveDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMoveDown.Click
        _UCTables(_CurrentUCIndex).MoveDown()
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).MoveDownClick()
    End Sub

    ''' <summary>
    ''' 单选：点击有名称的代码，名称填入当前栏目，代码填入对应的隐藏栏目。Only a node the user selects
    ''' in the tree counts: emptying the tree for the next field also selects a node. (Mono gives
    ''' every AfterSelect TreeViewAction.Unknown, so the tree's focus tells the user's selection.)
    ''' </summary>
    Private Sub tvCode_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles tvCode.AfterSelect
        If tvCode.CheckBoxes Or IsEmpty(e.Node.Tag) Or selectedCtrl Is Nothing Or Not tvCode.Focused Then
            Return
        End If
        If Not selectedCtrl.Enabled Then
            Return
        End If
        selectedCtrl.Text = CStr(e.Node.Tag)
        If selectedCtrl2 IsNot Nothing Then
            selectedCtrl2.Text = e.Node.Name
        End If
    End Sub

    ''' <summary>
    ''' 多选（任务来源）：选中一项时其下各项一并选中；选中的各项以"代码-名称;"填入栏目，代码以","
    ''' 连接填入隐藏栏目。
    ''' </summary>
    Private Sub tvCode_AfterCheck(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles tvCode.AfterCheck
        If checkingChildren Then
            Return
        End If
        checkingChildren = True
        CheckAllChildNodes(e.Node, e.Node.Checked)
        checkingChildren = False
        If selectedCtrl Is Nothing Then
            Return
        End If
        If Not selectedCtrl.Enabled Then
            Return
        End If
        Dim names As String = ""
        Dim codes As New List(Of String)
        AddCheckedCodes(tvCode.Nodes, names, codes)
        selectedCtrl.Text = names
        If selectedCtrl2 IsNot Nothing Then
            selectedCtrl2.Text = String.Join(",", codes)
        End If
        g_multipleChooseStr = names
    End Sub

    Private Sub AddCheckedCodes(nodes As TreeNodeCollection, ByRef names As String, codes As List(Of String))
        For Each node As TreeNode In nodes
            If node.Checked And Not IsEmpty(node.Tag) Then
                names &= node.Text & ";"
                codes.Add(node.Name)
            End If
            AddCheckedCodes(node.Nodes, names, codes)
        Next
    End Sub

    Private Sub btnQuery_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQuery.Click
        getNode(CStr(selectedCtrl.Tag), tvCode, txtQuery.Text.Trim(), False)
    End Sub

    Private Sub FrmRecommendation_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        CheckCloseForm(e, pnlContent, tvContent)
        If Not e.Cancel Then
            g_form = Nothing
        End If
    End Sub
End Class

' Exposes a COM-visible class that a Word host calls to open one data-entry window per
' recommendation-document type, to build a custom toolbar on the active document, and to validate
' the document's contents. The Show and test methods share the module-level g_form, g_doc and
' g_docType: a new window is created only when g_form is Nothing, a repeat call for the same type
' refocuses it, and a call for another type is refused. addbutton reads the type's LOCKED flag
' from the WORDINFO table to choose the toolbar's buttons and the protection call.
' CheckProtectionDoc runs DoCheck, which reads the document's sections into a ProjectInfo and
' collects problems. Only a run with no problems stores that ProjectInfo in g_ProjectInfo.
Imports Microsoft.Office.Core
Imports System.Data.SQLite

<ComClass(PeltaFenCom.ClassId, PeltaFenCom.InterfaceId, PeltaFenCom.EventsId)> _
Partial Public Class PeltaFenCom
  ' These GUIDs provide the COM identity for this class
  ' and its COM interfaces. If you change them, existing
  ' clients will no longer be able to access the class.
  Public Const ClassId As String = "e268afad-5c8d-4930-b6a0-e2f21ad3392c"
  Public Const InterfaceId As String = "f31710c2-6594-4b3e-b683-47908383db2a"
  Public Const EventsId As String = "502501b5-cc05-4aa5-bcb4-e91507debc1d"

  ''' <summary>
  ''' Custom command bar built by addbutton on g_doc; each button is added to it in turn.
  ''' </summary>
  Private Obj_Toolbar As CommandBar
  ''' <summary>
  ''' Holds the most recently added button; it is reassigned for each of the five buttons so the
  ''' With blocks configure the newest one.
  ''' </summary>
  Private Obj_Toolbar_button As CommandBarButton


  ''' <summary>
  ''' Same guard as ShowHighTechnologyProgress, but also sets the window title before showing it; On
  ''' Error Resume Next keeps any failure from reaching the COM caller.
  ''' </summary>
  Sub ShowHighTechnologyProgress2(ByVal activeDoc As Microsoft.Office.Interop.Word.Document, ByVal docType As String)
    On Error Resume Next
    ' g_doc and g_docType are recorded before the form is constructed, so they are already in
    ' place when it is created and shown.
    If g_form Is Nothing Then
      g_doc = activeDoc
      g_docType = docType
      g_form = New FrmHighTechnologyProgress()
      g_form.Text = "高等学校科技进步奖(推广类)推荐书"
      g_form.Show()
    Else
      ' Example: if the window was opened for type "1" and this is called with "2", a message is
      ' shown and the globals are left unchanged; a call with "1" just refocuses the window.
      If g_docType.Equals(docType) = False Then
        MsgBox("当前已经打开其他推荐书的填写窗口，" + Environment.NewLine + "请关闭其他推荐书的填写窗口后再次打开！", MsgBoxStyle.OkOnly, "提示")
        Exit Sub
      Else
        g_form.Focus()
      End If
    End If

    If Err.Number = 0 Then
    Else
    End If
  End Sub

  ''' <summary>
  ''' Opens FrmHighTechnologyProgress with the shared single-window guard and no title override.
  ''' </summary>
  Sub ShowHighTechnologyProgress(ByVal activeDoc As Microsoft.Office.Interop.Word.Document, ByVal docType As String)
    On Error Resume Next
    If g_form Is Nothing Then
      g_doc = activeDoc
      g_docType = docType
      g_form = New FrmHighTechnologyProgress()
      g_form.Show()
    Else
      If g_docType.Equals(docType) = False Then
        MsgBox("当前已经打开其他推荐书的填写窗口，" + Environment.NewLine + "请关闭其他推荐书的填写窗口后再次打开！", MsgBoxStyle.OkOnly, "提示")
        Exit Sub
      Else
        g_form.Focus()
      End If
    End If

    If Err.Number = 0 Then
    Else
    End If
  End Sub



  ''' <summary>
  ''' Same single-window guard, opening FrmHighTechnicalInvention.
  ''' </summary>
  Sub test2(ByVal activeDoc As Microsoft.Office.Interop.Word.Document, ByVal docType As String)
    On Error Resume Next

    If g_form Is Nothing Then
      g_doc = activeDoc
      g_docType = docType
      g_form = New FrmHighTechnicalInvention()
      g_form.Show()
    Else
      If g_docType.Equals(docType) = False Then
        MsgBox("当前已经打开其他推荐书的填写窗口，" + Environment.NewLine + "请关闭其他推荐书的填写窗口后再次打开！", MsgBoxStyle.OkOnly, "提示")
        Exit Sub
      Else
        g_form.Focus()
      End If
    End If

    If Err.Number = 0 Then
    Else
    End If
  End Sub

  ''' <summary>
  ''' Same single-window guard, opening FrmHighNaturalScience.
  ''' </summary>
  Sub test30(ByVal activeDoc As Microsoft.Office.Interop.Word.Document, ByVal docType As String)
    On Error Resume Next
    If g_form Is Nothing Then
      g_doc = activeDoc
      g_docType = docType
      g_form = New FrmHighNaturalScience()
      g_form.Show()
    Else
      If g_docType.Equals(docType) = False Then
        MsgBox("当前已经打开其他推荐书的填写窗口，" + Environment.NewLine + "请关闭其他推荐书的填写窗口后再次打开！", MsgBoxStyle.OkOnly, "提示")
        Exit Sub
      Else
        g_form.Focus()
      End If
    End If

    If Err.Number = 0 Then
    Else
    End If
  End Sub

  ''' <summary>
  ''' Same single-window guard, opening FrmHighPatent.
  ''' </summary>
  Sub ShowHighPatent(ByVal activeDoc As Microsoft.Office.Interop.Word.Document, ByVal docType As String)
    On Error Resume Next
    If g_form Is Nothing Then
      g_doc = activeDoc
      g_docType = docType
      g_form = New FrmHighPatent()
      g_form.Show()
    Else
      If g_docType.Equals(docType) = False Then
        MsgBox("当前已经打开其他推荐书的填写窗口，" + Environment.NewLine + "请关闭其他推荐书的填写窗口后再次打开！", MsgBoxStyle.OkOnly, "提示")
        Exit Sub
      Else
        g_form.Focus()
      End If
    End If

    If Err.Number = 0 Then
    Else
    End If
  End Sub


  ''' <summary>
  ''' Same single-window guard, opening FrmReportNaturalScience.
  ''' </summary>
  Sub test3(ByVal activeDoc As Microsoft.Office.Interop.Word.Document, ByVal docType As String)
    On Error Resume Next
    If g_form Is Nothing Then
      g_doc = activeDoc
      g_docType = docType
      g_form = New FrmReportNaturalScience()
      g_form.Show()
    Else
      If g_docType.Equals(docType) = False Then
        MsgBox("当前已经打开其他推荐书的填写窗口，" + Environment.NewLine + "请关闭其他推荐书的填写窗口后再次打开！", MsgBoxStyle.OkOnly, "提示")
        Exit Sub
      Else
        g_form.Focus()
      End If
    End If

    If Err.Number = 0 Then
    Else
    End If
  End Sub

  ''' <summary>
  ''' Same single-window guard, opening FrmReportTechnicalInvention.
  ''' </summary>
  Sub test4(ByVal activeDoc As Microsoft.Office.Interop.Word.Document, ByVal docType As String)
    On Error Resume Next
    If g_form Is Nothing Then
      g_doc = activeDoc
      g_docType = docType
      g_form = New FrmReportTechnicalInvention()
      g_form.Show()
    Else
      If g_docType.Equals(docType) = False Then
        MsgBox("当前已经打开其他推荐书的填写窗口，" + Environment.NewLine + "请关闭其他推荐书的填写窗口后再次打开！", MsgBoxStyle.OkOnly, "提示")
        Exit Sub
      Else
        g_form.Focus()
      End If
    End If

    If Err.Number = 0 Then
    Else
    End If
  End Sub

  ''' <summary>
  ''' Same single-window guard, opening FrmReportTechnologyProgress.
  ''' </summary>
  Sub test5(ByVal activeDoc As Microsoft.Office.Interop.Word.Document, ByVal docType As String)
    On Error Resume Next
    If g_form Is Nothing Then
      g_doc = activeDoc
      g_docType = docType
      g_form = New FrmReportTechnologyProgress()
      g_form.Show()
    Else
      If g_docType.Equals(docType) = False Then
        MsgBox("当前已经打开其他推荐书的填写窗口，" + Environment.NewLine + "请关闭其他推荐书的填写窗口后再次打开！", MsgBoxStyle.OkOnly, "提示")
        Exit Sub
      Else
        g_form.Focus()
      End If
    End If

    If Err.Number = 0 Then
    Else
    End If
  End Sub



  ''' <summary>
  ''' Rebuilds the custom toolbar for activeDoc, with buttons chosen by the lock state stored for
  ''' docType.
  ''' </summary>
  Sub addbutton(ByVal activeDoc As Microsoft.Office.Interop.Word.Document, ByVal docType As String)
    ' g_doc has to be set first because deletebutton walks g_doc.CommandBars.
    g_doc = activeDoc
    ' Removes any earlier bar of the same name so repeated calls do not stack duplicate toolbars.
    Call deletebutton()
    Obj_Toolbar = g_doc.CommandBars.Add(Name:="My_Custom_Bar")
    Obj_Toolbar_button = Obj_Toolbar.Controls.Add(Type:=MsoControlType.msoControlButton, Id:=1)

    '查询推荐书是否已经锁定
    Dim sqlstr As String
    ' docType is bound as a parameter rather than concatenated into the SQL text.
    sqlstr = "SELECT PASSWORD,LOCKED from WORDINFO WHERE TYPE=@docType"
    Dim p1 As New SQLiteParameter("@docType", docType)
    Dim cmd As New SQLiteCommand(sqlstr, DBHelper.GetConn())
    cmd.Parameters.Add(p1)
    DBHelper.OpenConn()
    Dim sdr As SQLiteDataReader
    sdr = cmd.ExecuteReader()
    Dim docPassWord As String = ""
    Dim docLocked As String = ""
    ' If several rows match, the LOCKED value of the last one wins; if none match, docLocked stays
    ' empty and the document is handled as unlocked.
    While sdr.Read()
      docLocked = sdr("LOCKED").ToString()
    End While
    sdr.Close()
    DBHelper.CloseConn()

    ' 填写推荐书按钮
    With Obj_Toolbar_button
      .Caption = "填写推荐书"
      .Style = MsoButtonStyle.msoButtonIconAndCaption
      .FaceId = 916
      .OnAction = "OpenForm"
      ' The comparison is exact and case-sensitive, so only the stored text "true" disables the
      ' fill-in button.
      If docLocked.Equals("true") Then
        .Enabled = False
      End If
    End With

    '检查保护按钮
    Obj_Toolbar_button = Obj_Toolbar.Controls.Add(Type:=MsoControlType.msoControlButton, Id:=2)
    With Obj_Toolbar_button
      ' A locked document gets the remove-protection button and ProtectDoc(True); otherwise it
      ' gets the check button and ProtectDoc(False).
      If docLocked.Equals("true") Then
        .Caption = "解除保护"
        .FaceId = 893
        .OnAction = "relieveProtectionDoc"
        Call DocUtilsModule.ProtectDoc(True)
      Else
        .Caption = "检查保护"
        .FaceId = 893
        .OnAction = "CheckProtectionDoc"
        Call DocUtilsModule.ProtectDoc(False)
      End If
      .Style = MsoButtonStyle.msoButtonIconAndCaption

    End With

    '打印推荐书按钮
    Obj_Toolbar_button = Obj_Toolbar.Controls.Add(Type:=MsoControlType.msoControlButton, Id:=3)
    With Obj_Toolbar_button
      .Caption = "打印推荐书"
      .Style = MsoButtonStyle.msoButtonIconAndCaption
      .FaceId = 2521
      .OnAction = "PrintWord"
    End With

    '关闭推荐书按钮
    Obj_Toolbar_button = Obj_Toolbar.Controls.Add(Type:=MsoControlType.msoControlButton, Id:=4)
    With Obj_Toolbar_button
      .Caption = "关闭推荐书"
      .Style = MsoButtonStyle.msoButtonIconAndCaption
      .FaceId = 2500
      .OnAction = "CloseForm"
    End With

    '帮助按钮
    Obj_Toolbar_button = Obj_Toolbar.Controls.Add(Type:=MsoControlType.msoControlButton, Id:=5)
    With Obj_Toolbar_button
      .Caption = "帮助"
      .Style = MsoButtonStyle.msoButtonIconAndCaption
      .FaceId = 984
      .OnAction = "Show_Msg"
    End With

    ' Makes the finished bar visible and enabled, docked at the top.
    With Obj_Toolbar
      .Visible = True
      .Enabled = True
      .Position = MsoBarPosition.msoBarTop
    End With

  End Sub

  ''' <summary>
  ''' Resets the built-in "Menu Bar" and deletes every bar named My_Custom_Bar; On Error Resume Next
  ''' lets the call pass when no such bar exists. The local Obj_Toolbar shadows the field, so the
  ''' field is not changed here.
  ''' </summary>
  Sub deletebutton()
    On Error Resume Next
    Dim Obj_Toolbar As CommandBar

    g_doc.CommandBars("Menu Bar").Reset()
    For Each Obj_Toolbar In g_doc.CommandBars
      If Obj_Toolbar.Name = "My_Custom_Bar" Then
        Obj_Toolbar.Visible = False
        Obj_Toolbar.Delete()
      End If
    Next
  End Sub

  ''' <summary>
  ''' Returns False and refocuses the entry window while one is open; otherwise it closes the
  ''' document through CloseDoc and returns True.
  ''' </summary>
  Public Function CloseForm(ByVal activeDoc As Microsoft.Office.Interop.Word.Document) As Boolean
    If g_form IsNot Nothing Then
      MsgBox("请先关闭窗体", MsgBoxStyle.OkOnly, "提示")
      g_form.Focus()
      Return False
    End If
    CloseDoc(activeDoc)
    Return True
  End Function

  '检查保护
  Sub CheckProtectionDoc(ByVal docType As String)
    ' 如果没有打开维护窗体
    If Not g_form Is Nothing Then
      ' Refuses to run while an entry window is open, returning before DoCheck is reached.
      MsgBox("请先关闭窗体", MsgBoxStyle.OkOnly, "提示")
      Exit Sub
    End If
    ' The FrmCheckProtection dialog is shown only when DoCheck returns True.
    Dim result As Boolean = DoCheck(docType)
    ' 检查通过
    If result = True Then
      Dim pre As New FrmCheckProtection()
      pre.ShowDialog()
    End If
  End Sub

  '解除保护
  Sub relieveProtectionDoc(ByVal docType As String)
    ' Opens the protection-removal dialog for docType, without the open-window check used by
    ' CheckProtectionDoc.
    Dim pre As New FrmRemoveProtection(docType)
    pre.ShowDialog()
  End Sub

  '检查 True 通过， False 未通过
  Private Function DoCheck(ByVal docType As String) As Boolean
    ' UnProtectDoc runs before any section is read, and the Finally block calls ProtectDoc(False)
    ' on every exit path, including the early Return False and caught exceptions.
    Try
      '解除保护
      Call DocUtilsModule.UnProtectDoc()
      ' The readers below append problem messages to checkedInfo; any entry makes the check fail.
      Dim checkedInfo As New List(Of String)
      Dim project As New ProjectInfo()
      Dim proBasic As ProjectBasicInfo = New ProjectBasicInfo().GetBeanByWord(checkedInfo, docType)
      proBasic.DocType = docType

      Dim bigTextField As BigText = New BigText().GetBeanByWord()
      Dim effectField As Effectiveness = New Effectiveness().GetBeanByWord()
      Dim winAwardList As New List(Of WinAward)
      Dim completeHumanList As New List(Of CompleteHuman)
      Dim completeUnitList As New List(Of CompleteUnit)
      Dim intellectualPropertyList As New List(Of IntellectualProperty)
      ' Default heading labels used in the page-limit messages. Types "1" and "A" replace both
      ' labels; types "3", "4" and "C" replace only the first.
      Dim majorbreakthroughs As String = "三、主要技术发明"
      Dim thirdPartyComments As String = "四、第三方评价和应用情况"

      If docType.Equals("1") Or docType.Equals("A") Then
        majorbreakthroughs = "三、重要科学发现"
        thirdPartyComments = "四、第三方评价"
      ElseIf docType.Equals("3") Or docType.Equals("4") Or docType.Equals("C") Then
        majorbreakthroughs = "三、主要科技创新"
      End If

      ' The first count is checked against a limit of 5 pages and the second against 2. Example:
      ' for docType "1" a first count of 6 adds the message "三、重要科学发现已超出5页".
      Dim sumpagecount As Integer = New PageCompute(4, 5).diffPage()
      Dim sumcommentcount As Integer = New PageCompute(6, 7).diffPage()
      If sumpagecount > 5 Then
        checkedInfo.Add(majorbreakthroughs + "已超出5页")
      End If

      If sumcommentcount > 2 Then
        checkedInfo.Add(thirdPartyComments + "已超出2页")
      End If

      ' Each document type reads its tables between a different pair of start and end headings. A
      ' type not matched here keeps the empty lists created above.
      If docType.Equals("1") Then
        '项目获奖部分
        winAwardList = New WinAward().GetBeanByWord("本项目成果曾获科技奖励情况", "七、完成人情况表")
        completeHumanList = New CompleteHuman().GetBeanByWord(checkedInfo, "七、完成人情况表", "八、完成单位情况表")
        completeUnitList = New CompleteUnit().GetBeanByWord(checkedInfo, "八、完成单位情况表", "九、推荐单位意见")
        project.TypicalPaperMonographs = New TypicalPaperMonograph().GetBeanByWord()
        project.TypicalPMQuoteds = New TypicalPMQuoted(3).GetBeanByWord("代表性论文被他人引用")
      ElseIf docType.Equals("2") Or docType.Equals("3") Or docType.Equals("4") Then
        winAwardList = New WinAward().GetBeanByWord("本项目成果曾获科技奖励情况", "六、完成人情况表")
        completeHumanList = New CompleteHuman().GetBeanByWord(checkedInfo, "六、完成人情况表", "七、完成单位情况表")
        completeUnitList = New CompleteUnit().GetBeanByWord(checkedInfo, "七、完成单位情况表", "八、推荐单位意见")
        intellectualPropertyList = New IntellectualProperty().GetBeanByWord("主要知识产权证明目录", "主要附件")
      ElseIf docType.Equals("5") Then
        winAwardList = New WinAward().GetBeanByWord("本项目成果曾获科技奖励情况", "六、发明人情况表")
        completeHumanList = New CompleteHuman().GetBeanByWord(checkedInfo, "六、发明人情况表", "七、专利权人情况表")
        completeUnitList = New CompleteUnit().GetBeanByWord(checkedInfo, "七、专利权人情况表", "八、推荐单位意见")
      ElseIf docType.Equals("A") Then
        completeHumanList = New CompleteHuman().GetBeanByWord(checkedInfo, "七、主要完成人情况表", "八、完成单位情况表")
        completeUnitList = New CompleteUnit().GetBeanByWord(checkedInfo, "八、完成单位情况表", "九、推荐单位意见")
        project.TypicalPaperMonographs = New TypicalPaperMonograph().GetBeanByWord2()
        project.MajorPaperMonographs = New MajorPaperMonograph().GetBeanByWord()
        project.TypicalPMQuoteds = New TypicalPMQuoted(2).GetBeanByWord("代表性论文专著被他人引用情况")
      ElseIf docType.Equals("B") Or docType.Equals("C") Then
        winAwardList = New WinAward().GetBeanByWord("五、本项目成果曾获科技奖励情况", "六、主要完成人情况表")
        completeHumanList = New CompleteHuman().GetBeanByWord(checkedInfo, "六、主要完成人情况表", "七、主要完成单位情况表")
        completeUnitList = New CompleteUnit().GetBeanByWord(checkedInfo, "七、主要完成单位情况表", "八、推荐单位意见")
        intellectualPropertyList = New IntellectualProperty().GetBeanByWord("九、主要知识产权证明目录", "十、主要附件")
      End If


      project.ProBasicInfo = proBasic
      project.CompleteHumans = completeHumanList
      project.CompleteUnits = completeUnitList


      '不公开部分
      If "9".Equals(proBasic.SecrecyLevel) Then
        project.BigText = bigTextField
        project.Effectiveness = effectField
        project.WinAwards = winAwardList
        project.IntellectualPropertys = intellectualPropertyList
      End If

      ' Problems are joined one per line into the dialog's text box, and False is returned without
      ' touching g_ProjectInfo.
      If (checkedInfo.Count > 0) Then
        Dim checkedInfoFrm As New FrmCheckedInfo()
        Dim tempInfo As String = ""
        For Each item As String In checkedInfo
          tempInfo = tempInfo + item + Environment.NewLine
        Next
        checkedInfoFrm.rtxtCheckedInfo.Text = tempInfo
        checkedInfoFrm.ShowDialog()
        Return False
      Else
        ' A run with no recorded problems publishes the assembled project through g_ProjectInfo.
        g_ProjectInfo = project
      End If
    Catch ex As Exception
      ' An exception shows its message and returns False, so the caller's dialog is not opened.
      MsgBox(ex.Message, MsgBoxStyle.OkOnly, "提示")
      Return False
    Finally
      DocUtilsModule.ProtectDoc(False)
    End Try
    Return True
  End Function

End Class

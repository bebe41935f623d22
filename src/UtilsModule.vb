' Holds the globals shared across the forms: the open Word document g_doc, the selection targets,
' and the per-panel controls and button states. It also provides input validators, KeyPress
' filters for TextBoxes, and loading of the SQLite CODE table into a TreeView through DBHelper.
' The close check walks the content tree and looks up each tagged node's integer key in
' _UCStateTables and _UCTables, so both tables need an entry for every tagged node. getNode opens
' and closes the connection itself, and its recursive helper getSubNode runs inside that open
' connection.
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Data.SQLite
Imports Microsoft.Office.Interop

Module UtilsModule

    Public g_form As Form
    Public g_doc As Word.Document
    Public g_docType As String
    Public g_ProjectInfo As ProjectInfo = New ProjectInfo
    Public g_ProjectBasicInfo As ProjectBasicInfo = New ProjectBasicInfo
    Public version As String = "研制单位：pritadex   版本V1.0.5"

    ''' <summary>
    ''' Set by SetSelectedCtrl; the query button is enabled only while selectedCtrl is not Nothing.
    ''' </summary>
    Public selectedCtrl As Control
    Public selectedCtrl2 As Control
    Public g_tvCode As TreeView
    Public g_btnQuery As Control
    Public g_lblHint As Label
    Public g_multipleChooseStr As String

    '加载charp下的各个state.vb要用到的table
    Public _UCTables As Dictionary(Of Integer, IUserControl)
    ''' <summary>
    ''' Keyed like _UCTables. DoCheckCloseForm reads CanExit from here and reapplies FindMyState on
    ''' the entry it activates.
    ''' </summary>
    Public _UCStateTables As Dictionary(Of Integer, IButtonEvent)
    Public _CurrentUCIndex As Integer

    '定义日期校验正则表达式，可校验闰年
    Private dateReg As New Regex("^(([0-9]{4}[-]((0[1-9]|1[0-2])[-](0[1-9]|1[0-9]|2[0-8])|(0[13-9]|1[0-2])[-](29|30)|((0[13578]|1[02])[-]31)))|((([0-9]{2})(0[48]|[2468][048]|[13579][26])|((0[48]|[2468][048]|[3579][26])00))-02-29))?$")
    ''' <summary>
    ''' Also accepts a bare year-month such as "2020-05", and likewise matches an empty string.
    ''' </summary>
    Private dateReg2 As New Regex("^^((([0-9]{4}[-]((0[1-9]|1[0-2])[-](0[1-9]|1[0-9]|2[0-8])|(0[13-9]|1[0-2])[-](29|30)|((0[13578]|1[02])[-]31)))|((([0-9]{2})(0[48]|[2468][048]|[13579][26])|((0[48]|[2468][048]|[3579][26])00))-02-29))|([0-9]{4}[-](0[1-9]|1[0-2])))?$")
    '定义email校验正则表达式
    Private emailReg As New Regex("^\w+((-\w+)|(\.\w+))*\@[A-Za-z0-9]+((\.|-)[A-Za-z0-9]+)*\.[A-Za-z0-9]+$")
    '定义固定电话或手机号码校验正则表达式，含国际号码
    Private phoneReg As New Regex("^((0\d{2,3})-)(\d{7,8})(-(\d{3,}))?$")

    ''' <summary>
    ''' True for Nothing or a zero-length String. Whitespace-only strings and any non-String object,
    ''' including an empty-looking value of another type, give False.
    ''' </summary>
    Function IsEmpty(obj As Object) As Boolean
        Dim result As Boolean = False
        If obj Is Nothing Then
            result = True
        End If
        If TypeOf obj Is String Then
            If CStr(obj).Length = 0 Then
                result = True
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' Because the pattern is optional, an empty string returns True. Regex.Match throws
    ''' ArgumentNullException for Nothing.
    ''' </summary>
    Function IsDate(str As String) As Boolean
        Dim result As Boolean = False

        Dim dateMatch As Match = dateReg.Match(str)
        If dateMatch.Success Then
            result = True
        End If

        Return result
    End Function

    Function IsDate2(str As String) As Boolean
        Dim result As Boolean = False

        Dim dateMatch As Match = dateReg2.Match(str)
        If dateMatch.Success Then
            result = True
        End If

        Return result
    End Function

    Function IsEmail(str As String) As Boolean
        Dim result As Boolean = False

        Dim emailMatch As Match = emailReg.Match(str)
        If emailMatch.Success Then
            result = True
        End If

        Return result
    End Function

    Function IsPhone(str As String) As Boolean
        Dim result As Boolean = False

        Dim phoneMatch As Match = phoneReg.Match(str)
        If phoneMatch.Success Then
            result = True
        End If

        Return result
    End Function

    ''' <summary>
    ''' Clears tv and refills it from CODE rows with the given TAG, ordered by CODE. Each node is
    ''' keyed by the trimmed code and shows "code-name". With hasSubNode, only root rows are read
    ''' and each gets its descendants recursively; otherwise the list is flat and every node's Tag
    ''' is its name. Any exception is shown in a message box, and the Finally block always closes
    ''' the reader, ends the update and closes the connection.
    ''' </summary>
    Sub getNode(sqlTag As String, tv As TreeView, Optional likeParm As String = Nothing, Optional hasSubNode As Boolean = False)
        Dim rdX As SQLiteDataReader = Nothing
        Try
            tv.BeginUpdate()
            tv.Nodes.Clear()
            '过滤code
            Dim sql As String = "SELECT CODE,NAME,PARENTCODE from CODE WHERE TAG =@tag"
            If hasSubNode Then
                sql = sql & " and PARENTCODE=0"
            End If
            Dim sqlTagParm As SQLiteParameter = New SQLiteParameter("@tag", sqlTag)
            Dim likeSqlParm As SQLiteParameter = Nothing
            If likeParm IsNot Nothing Then
                ' "abc" becomes "%abc%", a substring search; the one @like parameter serves both
                ' LIKE placeholders.
                likeParm = "%" & likeParm & "%"
                sql &= "  AND (NAME like @like OR CODE like @like) "
                likeSqlParm = New SQLiteParameter("@like", likeParm)
            End If
            sql &= " ORDER BY CODE ASC"
            Dim cmd As SQLiteCommand = New SQLiteCommand(sql, DBHelper.GetConn)
            cmd.Parameters.Add(sqlTagParm)
            If likeSqlParm IsNot Nothing Then
                cmd.Parameters.Add(likeSqlParm)
            End If
            ' getSubNode runs its own commands on this connection while rdX is still reading, so
            ' the connection must stay open until the loop ends.
            DBHelper.OpenConn()
            rdX = cmd.ExecuteReader()
            While rdX.Read()
                Dim code As String = Trim(CStr(rdX("CODE"))), name As String = CStr(rdX("NAME"))
                Dim nodeTxt As String = code & "-" & name
                Dim node As TreeNode = tv.Nodes.Add(code, nodeTxt)
                If hasSubNode Then
                    ' Tag is set only on nodes without children (see getSubNode), so a non-empty
                    ' Tag marks a leaf.
                    getSubNode(code, node, name, sqlTag)
                Else
                    node.Tag = name
                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message, , "提示")
        Finally
            If rdX IsNot Nothing Then
                rdX.Close()
            End If
            tv.EndUpdate()
            DBHelper.CloseConn()
        End Try
    End Sub
    ''' <summary>
    ''' Depth-first: each call reads the rows whose PARENTCODE equals the given code and recurses
    ''' into each one. An exception here propagates to getNode's Catch.
    ''' </summary>
    Private Sub getSubNode(parentCode As Object, refNode As TreeNode, refTag As String, sqlTag As String)
        Dim sql As String = "SELECT CODE,NAME,PARENTCODE from CODE WHERE PARENTCODE=@parentCode AND TAG=@tag"
        Dim parentCodeParm As SQLiteParameter = New SQLiteParameter("@parentCode", parentCode)
        Dim tagParm As SQLiteParameter = New SQLiteParameter("@tag", sqlTag)
        Dim cmd As SQLiteCommand = New SQLiteCommand(sql, DBHelper.GetConn)
        cmd.Parameters.Add(parentCodeParm)
        cmd.Parameters.Add(tagParm)
        Dim rd As SQLiteDataReader = cmd.ExecuteReader()
        ' A node without children gets its name as Tag; parents keep Tag as Nothing.
        If Not rd.HasRows Then
            refNode.Tag = refTag
        End If
        While rd.Read()
            Dim code As String = Trim(CStr(rd("CODE"))), name As String = CStr(rd("NAME"))
            Dim nodeTxt As String = code & "-" & name
            Dim node As TreeNode = refNode.Nodes.Add(code, nodeTxt)
            getSubNode(code, node, name, sqlTag)
        End While
        rd.Close()
    End Sub
    ''' <summary>
    ''' 窗体自定义UserControl传值，与窗体上部tableLayoutPanel3中的一个TextBox及隐藏TextBox关联
    ''' </summary>
    ''' <param name="ctrl1"></param>
    ''' <param name="ctrl2"></param>
    ''' <param name="multipleChoose"></param>
    ''' <param name="tv"></param>
    ''' <remarks></remarks>
    Sub SetSelectedCtrl(ctrl1 As Control, ctrl2 As Control, multipleChoose As Boolean, tv As TreeView)
        tv.Nodes.Clear()
        ' Checkboxes follow multipleChoose: on for a multiple choice, off otherwise. g_btnQuery
        ' must be assigned before this runs.
        If Not tv.CheckBoxes And multipleChoose Then
            tv.CheckBoxes = True
        ElseIf Not multipleChoose Then
            If tv.CheckBoxes Then
                tv.CheckBoxes = False
            End If
        End If
        selectedCtrl = ctrl1
        selectedCtrl2 = ctrl2
        If selectedCtrl IsNot Nothing Then
            g_btnQuery.Enabled = True
        Else
            g_btnQuery.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Sets Checked on every descendant but not on treeNode itself. Each assignment raises the
    ''' tree's AfterCheck event with TreeViewAction.Unknown.
    ''' </summary>
    Sub CheckAllChildNodes(treeNode As TreeNode, nodeChecked As Boolean)
        Dim node As TreeNode
        For Each node In treeNode.Nodes
            node.Checked = nodeChecked
            If node.Nodes.Count > 0 Then
                ' If the current node has child nodes, 
                '  call the CheckAllChildsNodes method recursively.
                Call CheckAllChildNodes(node, nodeChecked)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Swallows Enter and passes digits and control characters (code ≤ 31, such as backspace and
    ''' Ctrl+C/V/X/A). Everything else is blocked, including "-" and ".". A control character, or
    ''' any key while text is selected, always passes. Otherwise a digit is refused once the trimmed
    ''' text reaches maxLength, where 0 means no limit: with maxLength 4 and "1234", typing "5" is
    ''' refused. sender must be a TextBox.
    ''' </summary>
    Sub CheckInputIsInteger(sender As Object, e As KeyPressEventArgs, Optional maxLength As Integer = 0)
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
        ElseIf ((e.KeyChar >= "0" And e.KeyChar <= "9") Or (e.KeyChar <= ChrW(31))) Then
            '删除\取消删除\复制\粘贴\全选。
            If (e.KeyChar <= ChrW(31) Or e.KeyChar = ChrW(8) Or CType(sender, TextBox).SelectedText.Length > 0) Then
                e.Handled = False
            Else
                If maxLength <> 0 And CType(sender, TextBox).Text.Trim.Length >= maxLength Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Sub CheckInputIsDecimal(sender As Object, e As KeyPressEventArgs, decimalLen As Integer)
        Dim temp As TextBox = CType(sender, TextBox)
        Dim len1 As Integer, len2 As Integer
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
        ElseIf ((e.KeyChar >= "0" And e.KeyChar <= "9") Or (e.KeyChar <= ChrW(31))) Then
            If e.KeyChar <= ChrW(31) Or temp.SelectedText.Length > 0 Then
                e.Handled = False
            Else
                ' Allows up to 10 characters before the dot and decimalLen after it. For "123.45"
                ' with decimalLen 2, a digit typed after the dot is refused (2 ≥ 2). Before the
                ' dot, len1 = 6-1-2 = 3, so it passes. A leading "-" counts toward the 10.
                If (temp.Text.Trim.IndexOf(".") > -1) Then
                    '输入的数值当中有小数点
                    If temp.SelectionStart <= temp.Text.Trim.IndexOf(".") Then
                        '光标位置在小数点前
                        len2 = temp.Text.Trim.Substring(temp.Text.Trim.IndexOf(".") + 1).Length
                        len1 = temp.Text.Trim.Length - 1 - len2
                        If len1 >= 10 Then
                            e.Handled = True
                        Else
                            e.Handled = False
                        End If
                    Else
                        If temp.Text.Trim.Substring(temp.Text.Trim.IndexOf(".") + 1).Length >= decimalLen Then
                            e.Handled = True
                        End If
                    End If
                Else
                    '小数点前输入
                    If temp.Text.Trim.IndexOf(".") = -1 Then
                        ' A number without a dot is capped at 10 characters before a dot is typed.
                        If temp.Text.Trim.Length >= 10 Then
                            e.Handled = True
                        End If
                    End If
                End If
            End If
        Else
            '输入的不是数字时，只处理小数点和负号
            If e.KeyChar = "." Then
                '输入小数点
                If temp.Text.Trim.IndexOf(".") > -1 Then
                    '已经输入了小数点，不能再输入一个小数点
                    e.Handled = True
                End If
            ElseIf e.KeyChar = "-" And temp.SelectionStart = 0 Then
                '输入负号，并且光标在最前面
                e.Handled = False
            Else
                ' Any other character is refused. A first "." or a "-" at position 0 is left
                ' unhandled, so it is accepted.
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Treats MaxLength as a byte budget measured in the system default encoding. The limit is
    ''' checked on the text before the key is added, so the last character may overshoot by its
    ''' extra bytes. Backspace, or any key while text is selected, always passes.
    ''' </summary>
    Sub CheckInputMaxBytes(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
        Else
            Dim num1 As Integer, num2 As Integer
            Dim txtTemp As TextBox = CType(sender, TextBox)
            num1 = Encoding.Default.GetBytes(txtTemp.Text).Length
            num2 = txtTemp.MaxLength
            If e.KeyChar = ChrW(Keys.Back) Or txtTemp.SelectedText.Length > 0 Then
                e.Handled = False
            ElseIf num1 >= num2 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Filters characters only, letting digits, control keys and ( ) + - through, and any key while
    ''' text is selected. The number's structure is not checked here.
    ''' </summary>
    Sub CheckInputIsPhone(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
        Else
            Dim txtTemp As TextBox = CType(sender, TextBox)
            '数字、括号、加号、减号及删除\取消删除\复制\粘贴\全选
            If ((e.KeyChar >= "0" And e.KeyChar <= "9") Or (e.KeyChar <= ChrW(31)) Or e.KeyChar = "("c Or e.KeyChar = ")"c Or e.KeyChar = "+"c Or e.KeyChar = "-"c Or e.KeyChar = ChrW(8) Or txtTemp.SelectedText.Length > 0) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Visits top-level nodes and their direct children only. A tagged top node with children has
    ''' only its children checked. A tagged top node without children is checked itself. An untagged
    ''' top node has its children checked. The walk stops at the first panel that cannot exit;
    ''' DoCheckCloseForm has already cancelled the close for it.
    ''' </summary>
    Sub CheckCloseForm(e As FormClosingEventArgs, pnlContent As Panel, tvContent As TreeView)
        Dim node As TreeNode
        For Each node In tvContent.Nodes
            If Not IsEmpty(node.Tag) Then
                If node.Nodes.Count > 0 Then
                    For Each node2 As TreeNode In node.Nodes
                        If Not IsEmpty(node2.Tag) Then
                            Dim resNode As Boolean = DoCheckCloseForm(CStr(node2.Tag), pnlContent, tvContent, node2, e)
                            If resNode Then
                                Return
                            End If
                        End If
                    Next
                Else
                    Dim resNode As Boolean = DoCheckCloseForm(CStr(node.Tag), pnlContent, tvContent, node, e)
                    If resNode Then
                        Return
                    End If
                End If
            Else
                For Each node2 As TreeNode In node.Nodes
                    If Not IsEmpty(node2.Tag) Then
                        Dim resNode As Boolean = DoCheckCloseForm(CStr(node2.Tag), pnlContent, tvContent, node2, e)
                        If resNode Then
                            Return
                        End If
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' The tag must parse as an Integer key present in both tables; otherwise the lookup throws.
    ''' The panel is cleared before the blocking panel is added, so only that panel shows. Its
    ''' button state is then reapplied, closing is cancelled and True stops the caller's walk.
    ''' </summary>
    Private Function DoCheckCloseForm(tag As String, pnlContent As Panel, tvContent As TreeView, treeNode As TreeNode, e As FormClosingEventArgs) As Boolean
        If Not _UCStateTables.Item(CInt(tag)).CanExit Then
            pnlContent.Controls.Clear()
            tvContent.SelectedNode = treeNode
            pnlContent.Controls.Add(_UCTables.Item(CInt(tag)))
            _CurrentUCIndex = CInt(treeNode.Tag)
            _UCStateTables.Item(_CurrentUCIndex).FindMyState()
            e.Cancel = True
            Dim msg As String = "《" & treeNode.Text & "》" & "正在编辑中，请保存后再进行窗体关闭。" & System.Environment.NewLine & "如果不保存，请点击取消。"
            MsgBox(msg, , "提示")
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' 
    ''' 获得字符串中前length个“双字节字符”（汉字）的字符串，“单字节字符”（字母、数字等）只算半个。
    ''' 
    ''' 使用了Encoding.Unicode ,要注意几点：
    ''' 1、要引用 System.Text
    ''' 2、转换编码后有个0 ，例如“我fdsfdsf” ，范围要扩大一倍，否则str把“f”都扔掉了。
    ''' </summary>
    ''' <param name="s"></param>
    ''' <param name="length"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function bSubstring(ByVal s As String, ByVal length As Integer) As String
        ' Example "我ab" with length 3: 我 counts 2 and "a" counts 1, the loop stops at i = 3, and
        ' byte 3 is 0, so i becomes 4, giving "我a". For "a我" with length 2 the loop stops halfway
        ' into 我, so i drops to 2, giving "a". A length of 0 or less gives "". bytes(i) stays in
        ' range because UTF-16 arrays have even length.
        Dim bytes As Byte() = Encoding.Unicode.GetBytes(s)
        Dim n As Integer = 0                    ' 表示当前的字节数
        Dim i As Integer = 0                    ' 要截取的字节数
        While i < bytes.Length AndAlso n < length
            ' 偶数位置，如0、2、4等，为UCS2编码中两个字节的第一个字节
            If i Mod 2 = 0 Then
                n = n + 1       ' 在UCS2第一个字节时n加1
            Else
                ' 当UCS2编码的第二个字节大于0时，该UCS2字符为汉字，一个汉字算两个字节
                If bytes(i) > 0 Then
                    n = n + 1
                End If
            End If
            i = i + 1
        End While
        ' 如果i为奇数时，处理成偶数
        If i Mod 2 = 1 Then
            ' 该UCS2字符是汉字时，去掉这个截一半的汉字
            If bytes(i) > 0 Then
                i = i - 1
            Else
                ' 该UCS2字符是字母或数字，则保留该字符
                i = i + 1
            End If
        End If
        Return Encoding.Unicode.GetString(bytes, 0, i)
    End Function

    Public g_GuideStudentsInfo As GuideStudentsInfo = New GuideStudentsInfo

    '定义手机号码与推荐号校验正则表达式
    Private mobileReg As New Regex("^1[3-9][0-9]{9}$")
    Private recNoReg As New Regex("^[A-Za-z0-9]{4}-7[0-9]{2}$")

    Sub alertMsg(msg As String, title As String)
        MsgBox(msg, MsgBoxStyle.OkOnly, title)
    End Sub

    ''' <summary>
    ''' Removes Word's end marks (cell end CR BEL, paragraph end CR, page and section breaks) from
    ''' read text; an empty cell gives "".
    ''' </summary>
    Function filterWordTableText(text As String) As String
        If text Is Nothing Then
            Return ""
        End If
        ' The end marks are removed first so that the trailing CR is last and TrimEnd can drop it:
        ' "abc" & CR & BEL gives "abc". CRs between paragraphs are kept.
        Return text.Replace(ChrW(7), "").Replace(ChrW(12), "").TrimEnd(ChrW(13))
    End Function

    ''' <summary>
    ''' Enables or disables the TextBox and NumericUpDown controls inside ctrl, going into nested
    ''' panels.
    ''' </summary>
    Sub SetCtrlEnabled(ByVal ctrl As Control, ByVal bool As Boolean)
        ' Recurses only into Panel and its subclasses (including FlowLayoutPanel and
        ' TableLayoutPanel). GroupBox contents and other control types are left as they are.
        For Each c As Control In ctrl.Controls
            If TypeOf c Is TextBox Or TypeOf c Is NumericUpDown Then
                c.Enabled = bool
            End If
            If TypeOf c Is Panel Then
                SetCtrlEnabled(c, bool)
            End If
        Next
    End Sub

    Function GetByteLength(ByVal str As String) As Integer
        ' Uses the same measure as CheckInputMaxBytes, so the result compares directly with a
        ' TextBox's MaxLength.
        Return Encoding.Default.GetBytes(str).Length
    End Function

    Function IsMobile(str As String) As Boolean
        Return mobileReg.IsMatch(str)
    End Function

    ''' <summary>
    ''' 教育部下发的推荐号，如 a001-701：前四位为字母和数字，五六位为"-7"，七八位为数字。
    ''' </summary>
    Function IsRecNo(str As String) As Boolean
        Return recNoReg.IsMatch(str)
    End Function

    ''' <summary>
    ''' Checks a 15- or 18-digit ID card number: digits, a real birth date and, for 18 digits, the
    ''' check digit. Returns "" when it passes, otherwise the message to show.
    ''' </summary>
    Function IDCardValidate(idCard As String) As String
        ' The regex guarantees digits in the first 17 places, so the CInt calls below cannot fail.
        If Not Regex.IsMatch(idCard, "^([0-9]{15}|[0-9]{17}[0-9Xx])$") Then
            Return "身份证号码位数或字符不正确"
        End If
        Dim birth As String
        If idCard.Length = 15 Then
            ' A 15-digit number stores the birth date as yymmdd, and the code assumes the 1900s:
            ' "800229" becomes 1980-02-29, which IsDate accepts.
            birth = "19" & idCard.Substring(6, 6)
        Else
            birth = idCard.Substring(6, 8)
        End If
        If Not IsDate(birth.Substring(0, 4) & "-" & birth.Substring(4, 2) & "-" & birth.Substring(6, 2)) Then
            Return "身份证号码中的出生日期不正确"
        End If
        If idCard.Length = 18 Then
            Dim weights() As Integer = {7, 9, 10, 5, 8, 4, 2, 1, 6, 3, 7, 9, 10, 5, 8, 4, 2}
            Dim sum As Integer = 0
            For i As Integer = 0 To 16
                sum += CInt(idCard.Substring(i, 1)) * weights(i)
            Next
            ' The weighted sum mod 11 indexes the check string: a sum of 189 gives 189 Mod 11 = 2,
            ' so the last character must be X. A lowercase x passes through ToUpper.
            If Not "10X98765432".Substring(sum Mod 11, 1).Equals(idCard.Substring(17, 1).ToUpper()) Then
                Return "身份证号码校验位不正确"
            End If
        End If
        Return ""
    End Function

    ''' <summary>
    ''' 主题词输入：回车及除分号外的标点符号不能输入，其余按最大字节数限制。
    ''' </summary>
    Sub SignLimit(sender As Object, e As KeyPressEventArgs)
        ' Blocks printable punctuation and symbols except the ASCII and full-width semicolons.
        ' Every other key, including Enter, goes to CheckInputMaxBytes, which swallows Enter and
        ' applies the byte limit.
        If e.KeyChar > ChrW(31) And (Char.IsPunctuation(e.KeyChar) Or Char.IsSymbol(e.KeyChar)) And e.KeyChar <> ";"c And e.KeyChar <> "；"c Then
            e.Handled = True
        Else
            CheckInputMaxBytes(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The unit (school) list: the same code tree as getNode.
    ''' </summary>
    Sub getUnitNode(sqlTag As String, tv As TreeView, Optional likeParm As String = Nothing, Optional hasSubNode As Boolean = False)
        ' Delegates entirely to getNode, with the same parameters and behaviour.
        getNode(sqlTag, tv, likeParm, hasSubNode)
    End Sub

    ''' <summary>
    ''' Closes the document, keeping what the windows wrote into it.
    ''' </summary>
    Sub CloseDoc(doc As Microsoft.Office.Interop.Word.Document)
        ' Saves without prompting; doc must not be used after this call.
        doc.Close(Word.WdSaveOptions.wdSaveChanges)
    End Sub
End Module

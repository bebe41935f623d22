' Shows one nominee's personal record and up to five work-history rows from SQLite, with the coded
' fields' display names looked up in the CODE table. The bookmark constructor takes a Word table
' from a bookmark range, loads the data and leaves the fields disabled. Edit enables the fields.
' Cancel disables them and reloads from the database. Save runs Check and InsertToWord, then
' Cancel. Each loader opens the shared DBHelper connection and closes it in its Finally block,
' even when a query fails.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word

Partial Public Class UcNomineeInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Coded fields come in pairs: a TextBoxEx shows the looked-up name and a companion control
    ''' holds the raw code, for example txtSex and lblSex.
    ''' </summary>
    Friend WithEvents txtSex As PeltaFen.TextBoxEx
    Friend WithEvents lblSex As System.Windows.Forms.Label
    Friend WithEvents txtBirthDay As PeltaFen.TextBoxEx
    Friend WithEvents txtAwardSchool As PeltaFen.TextBoxEx
    Friend WithEvents txtFinalEducation As PeltaFen.TextBoxEx
    Friend WithEvents txtProfession As PeltaFen.TextBoxEx
    Friend WithEvents lblSchool As System.Windows.Forms.Label
    Friend WithEvents txtSchool As PeltaFen.TextBoxEx
    Friend WithEvents lblDegree As System.Windows.Forms.Label
    Friend WithEvents txtDegree As PeltaFen.TextBoxEx
    Friend WithEvents txtTitle As PeltaFen.TextBoxEx
    Friend WithEvents lblSubject2 As PeltaFen.TextBoxEx
    Friend WithEvents txtWorkEnding1 As PeltaFen.TextBoxEx
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents txtWorkEnding2 As PeltaFen.TextBoxEx
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents txtRecNo As PeltaFen.TextBoxEx
    ''' <summary>
    ''' These five labels hold the raw technical-title codes for resume rows 1 to 5, and
    ''' txtWorkTitle1 to txtWorkTitle5 show the matching names.
    ''' </summary>
    Friend WithEvents lblWorkTitle5 As System.Windows.Forms.Label
    Friend WithEvents lblWorkTitle4 As System.Windows.Forms.Label
    Friend WithEvents lblWorkTitle3 As System.Windows.Forms.Label
    Friend WithEvents lblWorkTitle2 As System.Windows.Forms.Label
    Friend WithEvents lblWorkTitle1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Set only by the bookmark constructor from the range that starts at the given bookmark; the
    ''' parameterless constructor leaves it Nothing.
    ''' </summary>
    Private table As Word.Table

    ''' <summary>
    ''' Builds the controls only: it loads no data, does not disable the fields and does not dock
    ''' the control.
    ''' </summary>
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    Public Sub New(ByVal bookMarkStart As String)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

        Me.table = (New BookMarksRange(bookMarkStart, Nothing)).Table()

        ' Data is loaded before the fields are disabled, so the control appears filled and
        ' read-only; DockStyle.Fill then sizes it to its container.
        init()
        SetEnable(False)

        Me.Dock = DockStyle.Fill
    End Sub


    ''' <summary>
    ''' Any exception skips the remaining steps, including initResume, and shows the message with a
    ''' failure suffix. The connection is still closed in Finally.
    ''' </summary>
    Private Sub init()

        Try
            If DBHelper.doOpenConn = True Then
                ' Each correlated subquery matches a code column against CODE rows that share one
                ' TAG, and subject1 and subject2 both use 'subject'. When no code matches, the
                ' alias is NULL and its ToString gives an empty box. SQLite reads the quoted
                ' 'ts_nominee_info' as the table name.
                Dim sql = "SELECT *, " & _
                    "(SELECT c.NAME FROM CODE c WHERE c.CODE = sex AND c.TAG = 'sex') AS sex_name, " & _
                    "(SELECT c.NAME FROM CODE c WHERE c.CODE = final_education AND c.TAG = 'degreeOfEducation') AS final_education_name, " & _
                    "(SELECT c.NAME FROM CODE c WHERE c.CODE = degree AND c.TAG = 'degree') AS degree_name, " & _
                    "(SELECT c.NAME FROM CODE c WHERE c.CODE = title AND c.TAG = 'technicalTitle') AS title_name, " & _
                    "(SELECT c.NAME FROM CODE c WHERE c.CODE = subject1 AND c.TAG = 'subject') AS subject1_name, " & _
                    "(SELECT c.NAME FROM CODE c WHERE c.CODE = subject2 AND c.TAG = 'subject') AS subject2_name, " & _
                    "(SELECT c.NAME FROM CODE c WHERE c.CODE = school AND c.TAG = 'recUnit') AS school_name " & _
                    "FROM 'ts_nominee_info'"
                Dim cmd As SQLite.SQLiteCommand
                cmd = New SQLite.SQLiteCommand(sql, DBHelper.GetConn)
                Dim r As SQLite.SQLiteDataReader = cmd.ExecuteReader()
                ' Every row overwrites the same controls, so with several rows the last one read
                ' wins. With no rows, the controls keep their earlier text, which matters when
                ' Cancel reloads after an edit.
                While r.Read
                    Me.txtName.Text = r.Item("name").ToString
                    Me.txtSex.Text = r.Item("sex_name").ToString
                    Me.lblSex.Text = r.Item("sex").ToString
                    Me.txtBirthDay.Text = r.Item("birthday").ToString
                    Me.txtAwardSchool.Text = r.Item("award_school").ToString
                    Me.txtProfession.Text = r.Item("profession").ToString
                    Me.txtFinalEducation.Text = r.Item("final_education_name").ToString
                    Me.lblFinalEducation.Text = r.Item("final_education").ToString
                    Me.txtDegree.Text = r.Item("degree_name").ToString
                    Me.lblDegree.Text = r.Item("degree").ToString
                    Me.lblSchool.Text = r.Item("school").ToString
                    Me.txtSchool.Text = r.Item("school_name").ToString
                    Me.txtTitle.Text = r.Item("title_name").ToString
                    Me.lblTitle.Text = r.Item("title").ToString
                    Me.txtSubject1.Text = r.Item("subject1_name").ToString
                    Me.lblSubject1.Text = r.Item("subject1").ToString
                    Me.txtSubject2.Text = r.Item("subject2_name").ToString
                    Me.lblSubject2.Text = r.Item("subject2").ToString
                    Me.txtSubHeading.Text = r.Item("subheading").ToString
                    Me.txtAddress.Text = r.Item("address").ToString
                    Me.txtPostalCode.Text = r.Item("postcode").ToString
                    Me.txtEmail.Text = r.Item("email").ToString
                    Me.txtMobilePhone.Text = r.Item("mobilephone").ToString
                    Me.txtIdCard.Text = r.Item("idcard").ToString
                    Me.txtParttimeJob.Text = r.Item("parttimejob").ToString
                    Me.txtRecNo.Text = r.Item("rec_no").ToString
                End While
                r.Close()
                ' The review group comes from the Word document's bookmarks rather than the
                ' database: the code goes to the label and the name to the text box.
                Me.lblReviewGroup.Text = GetBookmarkContent("学科评审组代码")
                Me.txtReviewGroup.Text = GetBookmarkContent("学科评审组名称")

                ' Called while init's connection is still open. initResume closes the connection
                ' in its own Finally, and init's Finally then calls CloseConn again.
                initResume()

            End If
        Catch ex As Exception
            MsgBox("" & ex.Message & "初始化失败")
        Finally
            DBHelper.CloseConn()
        End Try
    End Sub


    ''' <summary>
    ''' Each resume row is placed by its id column, not by its read order. For example, id 3 fills
    ''' txtWorkStarted3, txtWorkEnding3, txtWorkPlace3, txtWorkUnit3, lblWorkTitle3 and
    ''' txtWorkTitle3. Ids outside 1 to 5 match no Case and are dropped silently.
    ''' </summary>
    Private Sub initResume()
        Try
            If DBHelper.doOpenConn = True Then
                Dim resumeArr As New List(Of NomineeResume)
                Dim sql = "SELECT *,(SELECT c.NAME FROM CODE c WHERE c.CODE = work_title AND c.TAG = 'technicalTitle') AS work_title_name " & _
                    "FROM 'ts_nominee_resume' order by id"
                Dim cmd As SQLite.SQLiteCommand
                cmd = New SQLite.SQLiteCommand(sql, DBHelper.GetConn)
                Using cmd
                Using r As SQLite.SQLiteDataReader = cmd.ExecuteReader()
                While r.Read
                    ' A NULL or non-numeric id makes CInt throw, which ends the loop and shows the
                    ' message with the "******initResume" suffix.
                    Dim index As Integer = CInt(r.Item("id"))
                    setTxtWorkStarted(index, r.Item("work_time_start").ToString())
                    setTxtWorkTimeEnd(index, r.Item("work_time_end").ToString())
                    setTxtWorkSpace(index, r.Item("work_space").ToString())
                    setTxtWorkUnit(index, r.Item("work_unit").ToString())
                    setTxtWorkTitle(index, r.Item("work_title").ToString())
                    setTxtWorkTitleName(index, r.Item("work_title_name").ToString())
                End While
                r.Close()
                End Using
                End Using

            End If
        Catch ex As Exception
            MsgBox("" & ex.Message & "******initResume")
        Finally
            DBHelper.CloseConn()
        End Try
    End Sub

    ''' <summary>
    ''' This setter and the five after it share one pattern: the slot number picks one of five fixed
    ''' controls, and any other number changes nothing.
    ''' </summary>
    Private Sub setTxtWorkStarted(ByVal index As Integer, ByVal workTimeStart As String)
        Select Case index
            Case 1
                Me.txtWorkStarted1.Text = workTimeStart
            Case 2
                Me.txtWorkStarted2.Text = workTimeStart
            Case 3
                Me.txtWorkStarted3.Text = workTimeStart
            Case 4
                Me.txtWorkStarted4.Text = workTimeStart
            Case 5
                Me.txtWorkStarted5.Text = workTimeStart
        End Select
    End Sub

    Private Sub setTxtWorkTimeEnd(ByVal index As Integer, ByVal WorkTimeEnd As String)
        Select Case index
            Case 1
                Me.txtWorkEnding1.Text = WorkTimeEnd
            Case 2
                Me.txtWorkEnding2.Text = WorkTimeEnd
            Case 3
                Me.txtWorkEnding3.Text = WorkTimeEnd
            Case 4
                Me.txtWorkEnding4.Text = WorkTimeEnd
            Case 5
                Me.txtWorkEnding5.Text = WorkTimeEnd
        End Select
    End Sub

    Private Sub setTxtWorkSpace(ByVal index As Integer, ByVal workSpace As String)
        Select Case index
            Case 1
                Me.txtWorkPlace1.Text = workSpace
            Case 2
                Me.txtWorkPlace2.Text = workSpace
            Case 3
                Me.txtWorkPlace3.Text = workSpace
            Case 4
                Me.txtWorkPlace4.Text = workSpace
            Case 5
                Me.txtWorkPlace5.Text = workSpace
        End Select
    End Sub

    Private Sub setTxtWorkUnit(ByVal index As Integer, ByVal workUnit As String)
        Select Case index
            Case 1
                Me.txtWorkUnit1.Text = workUnit
            Case 2
                Me.txtWorkUnit2.Text = workUnit
            Case 3
                Me.txtWorkUnit3.Text = workUnit
            Case 4
                Me.txtWorkUnit4.Text = workUnit
            Case 5
                Me.txtWorkUnit5.Text = workUnit
        End Select
    End Sub

    ''' <summary>
    ''' Receives the raw title code, while setTxtWorkTitleName receives the name found through the
    ''' 'technicalTitle' lookup.
    ''' </summary>
    Private Sub setTxtWorkTitle(ByVal index As Integer, ByVal workTitle As String)
        Select Case index
            Case 1
                Me.lblWorkTitle1.Text = workTitle
            Case 2
                Me.lblWorkTitle2.Text = workTitle
            Case 3
                Me.lblWorkTitle3.Text = workTitle
            Case 4
                Me.lblWorkTitle4.Text = workTitle
            Case 5
                Me.lblWorkTitle5.Text = workTitle
        End Select
    End Sub

    Private Sub setTxtWorkTitleName(ByVal index As Integer, ByVal workTitleName As String)
        Select Case index
            Case 1
                Me.txtWorkTitle1.Text = workTitleName
            Case 2
                Me.txtWorkTitle2.Text = workTitleName
            Case 3
                Me.txtWorkTitle3.Text = workTitleName
            Case 4
                Me.txtWorkTitle4.Text = workTitleName
            Case 5
                Me.txtWorkTitle5.Text = workTitleName
        End Select
    End Sub

    ''' <summary>
    ''' Recurses into every Panel child, including TableLayoutPanel, which derives from Panel, and
    ''' toggles only TextBox and NumericUpDown controls. Labels and other control types keep their
    ''' state.
    ''' </summary>
    Public Sub SetCtrlEnabled(ByVal ctrl As Control, ByVal bool As Boolean)
        Dim c As Control
        For Each c In ctrl.Controls
            If TypeOf c Is TextBox Then
                c.Enabled = bool
            End If
            If TypeOf c Is NumericUpDown Then
                c.Enabled = bool
            End If
            If TypeOf c Is Panel Then
                SetCtrlEnabled(c, bool)
            End If
        Next
    End Sub

    Function Add() As Boolean Implements IUserControl.Add

    End Function

    ''' <summary>
    ''' Discards unsaved edits by disabling the fields and reloading everything from the database
    ''' and the bookmarks.
    ''' </summary>
    Sub Cancel() Implements IUserControl.Cancel
        SetEnable(False)
        init()
    End Sub

    Sub Del() Implements IUserControl.Del

    End Sub

    ''' <summary>
    ''' Enables editing and replaces the current control's entry in _UCStateTables with the state
    ''' returned by its EditClick.
    ''' </summary>
    Sub Edit() Implements IUserControl.Edit
        SetEnable(True)
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick
    End Sub

    Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount

    End Function

    Sub MoveDown() Implements IUserControl.MoveDown

    End Sub

    Sub MoveUp() Implements IUserControl.MoveUp

    End Sub

    ''' <summary>
    ''' When Check fails, nothing is written, the fields stay enabled and False is returned. On
    ''' success, the data is written to Word and the control goes back to the reloaded, read-only
    ''' view.
    ''' </summary>
    Function Save() As Boolean Implements IUserControl.Save
        If Check() Then
            InsertToWord()
            Cancel()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Delegates to UtilsModule.SetCtrlEnabled, starting from TableLayoutPanel1, so only the
    ''' controls inside that panel are toggled.
    ''' </summary>
    Private Sub SetEnable(ByVal enbale As Boolean)
        UtilsModule.SetCtrlEnabled(TableLayoutPanel1, enbale)
    End Sub

End Class

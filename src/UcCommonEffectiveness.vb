''' <summary>
''' Edits one section of a document in a panel docked to fill its parent. The section has two
''' free-text bookmarks, two numeric bookmarks, and a table grid of three data rows (4–6) by four
''' columns (cells 2–5), with totals in row 7. init reads every value from the document through
''' PeltaFen and puts "0.00" into empty numeric fields. GetAllSum rebuilds the four totals from the
''' data rows. Click handlers track the numeric box being edited in selCtrl and normalize the
''' previously selected box before moving on. Edit enables the boxes; Save writes everything back
''' and then calls Cancel, which disables the boxes and reloads the values from the document.
''' </summary>
Public Class UcCommonEffectiveness
    Implements IUserControl
    ''' <summary>
    ''' Locates the document table read by init and written by Save; it is set only by the
    ''' constructor that takes bookmark names, so with the parameterless constructor it stays
    ''' Nothing.
    ''' </summary>
    Dim range As BookMarksRange
    ''' <summary>
    ''' Numeric box currently being edited, which is left-aligned while selected; Nothing when no
    ''' numeric box is selected or after a free-text box is clicked.
    ''' </summary>
    Dim selCtrl As TextBox
    ''' <summary>
    ''' Leaves edit mode by disabling the boxes and then calling init, so any unsaved typing is
    ''' replaced by what the document currently holds.
    ''' </summary>
    Sub Cancel() Implements IUserControl.Cancel
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is TextBox Then ctrl.Enabled = False
        Next
        ' These four boxes are enabled and disabled one by one, apart from the loop over
        ' TableLayoutPanel1.
        txtInstruction.Enabled = False
        txtTotalInvestment.Enabled = False
        txtBenefit.Enabled = False
        txtPaybackPeriod.Enabled = False
        init()
    End Sub

    Sub Edit() Implements IUserControl.Edit
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is TextBox Then ctrl.Enabled = True
        Next
        txtInstruction.Enabled = True
        txtTotalInvestment.Enabled = True
        txtBenefit.Enabled = True
        txtPaybackPeriod.Enabled = True
        ' Replaces this control's entry in the shared state table, at _CurrentUCIndex, with the
        ' result of EditClick so the host sees the control as editing.
        _UCStateTables(_CurrentUCIndex) = _UCStateTables(_CurrentUCIndex).EditClick
    End Sub
    
    ''' <summary>
    ''' Returns True only when every step succeeds; any exception, for example a non-numeric value
    ''' in the selected box or in a grid box, is caught and gives False.
    ''' </summary>
    Public Function Save() As Boolean Implements IUserControl.Save
        Try
            ' Runs first so the selected box holds normalized decimal text before anything is
            ' written; if that text cannot be converted, nothing reaches the document.
            CheckTxtStrIsDecimal()
            PeltaFen.InputDocByBookmark("社会效益", txtBenefit.Text)
            PeltaFen.InputDocByBookmark("各栏目的计算依据", txtInstruction.Text)
            PeltaFen.InputDocByBookmark("回收期", txtPaybackPeriod.Text)
            PeltaFen.InputDocByBookmark("项目总投资额", txtTotalInvestment.Text)
            ' Recomputed before writing so that row 7 in the document matches the three data rows
            ' being saved.
            GetAllSum()
            ' Grid boxes map to rows 4, 5 and 6 and columns 2 to 5 of this table, and the C1 to C4
            ' totals go to row 7; init reads back from the same cells, so both methods must be
            ' changed together.
            Dim tb = range.Table()
            tb.Rows(4).Cells(2).Range.Text = txt2011C1.Text
            tb.Rows(5).Cells(2).Range.Text = txt2012C1.Text
            tb.Rows(6).Cells(2).Range.Text = txt2013C1.Text
            tb.Rows(7).Cells(2).Range.Text = txtC1Sum.Text
            tb.Rows(4).Cells(3).Range.Text = txt2011C2.Text
            tb.Rows(5).Cells(3).Range.Text = txt2012C2.Text
            tb.Rows(6).Cells(3).Range.Text = txt2013C2.Text
            tb.Rows(7).Cells(3).Range.Text = txtC2Sum.Text
            tb.Rows(4).Cells(4).Range.Text = txt2011C3.Text
            tb.Rows(5).Cells(4).Range.Text = txt2012C3.Text
            tb.Rows(6).Cells(4).Range.Text = txt2013C3.Text
            tb.Rows(7).Cells(4).Range.Text = txtC3Sum.Text
            tb.Rows(4).Cells(5).Range.Text = txt2011C4.Text
            tb.Rows(5).Cells(5).Range.Text = txt2012C4.Text
            tb.Rows(6).Cells(5).Range.Text = txt2013C4.Text
            tb.Rows(7).Cells(5).Range.Text = txtC4Sum.Text
            ' Cancel ends edit mode and reloads from the document, so the boxes then show the text
            ' as the document holds it after saving.
            Cancel()
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The grid has a fixed layout, so Add has nothing to insert and always reports success.
    ''' </summary>
    Public Function Add() As Boolean Implements IUserControl.Add
        Return True
    End Function

    Public Sub Del() Implements IUserControl.Del

    End Sub

    Public Sub MoveDown() Implements IUserControl.MoveDown

    End Sub

    Public Sub MoveUp() Implements IUserControl.MoveUp

    End Sub

    ''' <summary>
    ''' Designer-style constructor. There is no bookmark range here, so init loads the four bookmark
    ''' fields but stops at range.Table(), and the grid keeps its designer values.
    ''' </summary>
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()
       
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        init()
        ' Remaining character count for the instruction box. For example, MaxLength 200 with 35
        ' characters loaded shows 165; it is computed after init so the loaded text is counted.
        Dim txt20 As Integer = txtInstruction.MaxLength - txtInstruction.Text.Length
        Dim str As String = " 经济效益额的计算依据及社会效益说明：（限输入" & txt20.ToString() & "字）"
        Me.Label1.Text = str

        Dim txt200 As Integer = txtBenefit.MaxLength - txtBenefit.Text.Length
        Dim str1 As String = " 4.社会效益（限输入" & txt200.ToString() & "字）"
        Me.Label2.Text = str1
        Me.Dock = DockStyle.Fill
    End Sub


    ''' <summary>
    ''' bookMarkStart and bookMarkEnd are passed unchanged to BookMarksRange, which supplies the
    ''' table; hintVisible only controls whether lblHint is shown.
    ''' </summary>
    Public Sub New(ByVal bookMarkStart As String, Optional ByVal bookMarkEnd As String = Nothing, Optional ByVal hintVisible As Boolean = False)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' Must be assigned before init, because init reads the grid from range.Table().
        range = New PeltaFen.BookMarksRange(bookMarkStart, bookMarkEnd)
        init()
        If hintVisible Then
            lblHint.Visible = True
        End If
        Dim txt20 As Integer = txtInstruction.MaxLength - txtInstruction.Text.Length
        Dim str As String = " 经济效益额的计算依据及社会效益说明：（限输入" & txt20.ToString() & "字）"
        Me.Label1.Text = str

        Dim txt200 As Integer = txtBenefit.MaxLength - txtBenefit.Text.Length
        Dim str1 As String = " 4.社会效益（限输入" & txt200.ToString() & "字）"
        Me.Label2.Text = str1
        Me.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Loads all fields from the document. The whole body is inside one Try whose Catch does
    ''' nothing, so a failure partway through leaves the fields read before it and skips the rest,
    ''' including the totals and the selCtrl reset.
    ''' </summary>
    Public Sub init()

        Try
            txtPaybackPeriod.Text = PeltaFen.GetBookmarkContent("回收期")
            txtTotalInvestment.Text = PeltaFen.GetBookmarkContent("项目总投资额")

            txtInstruction.Text = PeltaFen.GetBookmarkContent("各栏目的计算依据")
            txtBenefit.Text = PeltaFen.GetBookmarkContent("社会效益")

            ' Only the two numeric bookmarks get "0.00" when empty; the instruction and benefit
            ' text may stay blank.
            If txtPaybackPeriod.Text = "" Then txtPaybackPeriod.Text = "0.00"
            If txtTotalInvestment.Text = "" Then txtTotalInvestment.Text = "0.00"

            Dim tb = range.Table()
            ' Each cell's text goes through filterWordTableText before it is shown, and an empty
            ' result becomes "0.00" so the CDec calls in GetAllSum have a number to convert.
            txt2011C1.Text = PeltaFen.filterWordTableText(tb.Rows(4).Cells(2).Range.Text)
            If txt2011C1.Text = "" Then txt2011C1.Text = "0.00"
            txt2012C1.Text = PeltaFen.filterWordTableText(tb.Rows(5).Cells(2).Range.Text)
            If txt2012C1.Text = "" Then txt2012C1.Text = "0.00"
            txt2013C1.Text = PeltaFen.filterWordTableText(tb.Rows(6).Cells(2).Range.Text)
            If txt2013C1.Text = "" Then txt2013C1.Text = "0.00"

            txt2011C2.Text = PeltaFen.filterWordTableText(tb.Rows(4).Cells(3).Range.Text)
            If txt2011C2.Text = "" Then txt2011C2.Text = "0.00"
            txt2012C2.Text = PeltaFen.filterWordTableText(tb.Rows(5).Cells(3).Range.Text)
            If txt2012C2.Text = "" Then txt2012C2.Text = "0.00"
            txt2013C2.Text = PeltaFen.filterWordTableText(tb.Rows(6).Cells(3).Range.Text)
            If txt2013C2.Text = "" Then txt2013C2.Text = "0.00"

            txt2011C3.Text = PeltaFen.filterWordTableText(tb.Rows(4).Cells(4).Range.Text)
            If txt2011C3.Text = "" Then txt2011C3.Text = "0.00"
            txt2012C3.Text = PeltaFen.filterWordTableText(tb.Rows(5).Cells(4).Range.Text)
            If txt2012C3.Text = "" Then txt2012C3.Text = "0.00"
            txt2013C3.Text = PeltaFen.filterWordTableText(tb.Rows(6).Cells(4).Range.Text)
            If txt2013C3.Text = "" Then txt2013C3.Text = "0.00"

            txt2011C4.Text = PeltaFen.filterWordTableText(tb.Rows(4).Cells(5).Range.Text)
            If txt2011C4.Text = "" Then txt2011C4.Text = "0.00"
            txt2012C4.Text = PeltaFen.filterWordTableText(tb.Rows(5).Cells(5).Range.Text)
            If txt2012C4.Text = "" Then txt2012C4.Text = "0.00"
            txt2013C4.Text = PeltaFen.filterWordTableText(tb.Rows(6).Cells(5).Range.Text)
            If txt2013C4.Text = "" Then txt2013C4.Text = "0.00"

            ' Totals come from the boxes rather than from row 7 of the table, so a stale total in
            ' the document is replaced on load.
            GetAllSum()

            ' Clears any selection left from editing: the box returns to right alignment and
            ' selCtrl is emptied, so the next click is treated as a new selection.
            If Not selCtrl Is Nothing Then
                selCtrl.TextAlign = HorizontalAlignment.Right
                selCtrl = Nothing
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Every numeric box uses this same click pattern. The previously selected box goes back to
    ''' right alignment. The clicked box is left-aligned and all its text selected, but only on the
    ''' first click, so later clicks can place the caret. The previous box is normalized before
    ''' selCtrl moves, and then the totals are refreshed.
    ''' </summary>
    Private Sub txt2011C1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2011C1.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2011C1 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2011C1 Then
            txt2011C1.TextAlign = HorizontalAlignment.Left
            txt2011C1.SelectAll()
        End If
        ' selCtrl still refers to the previous box here, so that box is the one normalized, not
        ' the one just clicked.
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txt2012C1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2012C1.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2012C1 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2012C1 Then
            txt2012C1.TextAlign = HorizontalAlignment.Left
            txt2012C1.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txt2013C1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2013C1.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2013C1 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2013C1 Then
            txt2013C1.TextAlign = HorizontalAlignment.Left
            txt2013C1.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub
    ''' <summary>
    ''' Adds the three data rows of each column into its total box. For example, 1.50 + 2 + 0.00
    ''' shows 3.50. CDec throws on text that is not a number; init and Save catch that, but the
    ''' click handlers do not.
    ''' </summary>
    Private Sub GetAllSum()
        Dim sum As Decimal
        sum = CDec(txt2011C1.Text) + CDec(txt2012C1.Text) + CDec(txt2013C1.Text)
        txtC1Sum.Text = sum.ToString()

        sum = CDec(txt2011C2.Text) + CDec(txt2012C2.Text) + CDec(txt2013C2.Text)
        txtC2Sum.Text = sum.ToString()
        sum = CDec(txt2011C3.Text) + CDec(txt2012C3.Text) + CDec(txt2013C3.Text)
        txtC3Sum.Text = sum.ToString()
        sum = CDec(txt2011C4.Text) + CDec(txt2012C4.Text) + CDec(txt2013C4.Text)
        txtC4Sum.Text = sum.ToString()
    End Sub

    Private Sub txt2011C2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2011C2.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2011C2 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2011C2 Then
            txt2011C2.TextAlign = HorizontalAlignment.Left
            txt2011C2.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txt2012C2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2012C2.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2012C2 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2012C2 Then
            txt2012C2.TextAlign = HorizontalAlignment.Left
            txt2012C2.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txt2013C2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2013C2.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2013C2 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2013C2 Then
            txt2013C2.TextAlign = HorizontalAlignment.Left
            txt2013C2.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txt2011C3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2011C3.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2011C3 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2011C3 Then
            txt2011C3.TextAlign = HorizontalAlignment.Left
            txt2011C3.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txt2012C3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2012C3.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2012C3 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2012C3 Then
            txt2012C3.TextAlign = HorizontalAlignment.Left
            txt2012C3.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txt2013C3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2013C3.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2013C3 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2013C3 Then
            txt2013C3.TextAlign = HorizontalAlignment.Left
            txt2013C3.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txt2011C4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2011C4.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2011C4 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2011C4 Then
            txt2011C4.TextAlign = HorizontalAlignment.Left
            txt2011C4.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txt2012C4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2012C4.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2012C4 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2012C4 Then
            txt2012C4.TextAlign = HorizontalAlignment.Left
            txt2012C4.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txt2013C4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2013C4.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txt2013C4 Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txt2013C4 Then
            txt2013C4.TextAlign = HorizontalAlignment.Left
            txt2013C4.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    ''' <summary>
    ''' The two numeric bookmark boxes follow the same click pattern as the grid boxes, even though
    ''' they are not part of any total.
    ''' </summary>
    Private Sub txtTotalInvestment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalInvestment.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txtTotalInvestment Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txtTotalInvestment Then
            txtTotalInvestment.TextAlign = HorizontalAlignment.Left
            txtTotalInvestment.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    Private Sub txtPaybackPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPaybackPeriod.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txtPaybackPeriod Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        If selCtrl IsNot txtPaybackPeriod Then
            txtPaybackPeriod.TextAlign = HorizontalAlignment.Left
            txtPaybackPeriod.SelectAll()
        End If
        CheckTxtStrIsDecimal()
        selCtrl = sender
        GetAllSum()
    End Sub

    ''' <summary>
    ''' A free-text box: it is never left-aligned or added to selCtrl. The previous numeric box is
    ''' still normalized, and then selCtrl is cleared so the instruction text is never converted as
    ''' a number.
    ''' </summary>
    Private Sub txtInstruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInstruction.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txtInstruction Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        CheckTxtStrIsDecimal()
        selCtrl = Nothing
        GetAllSum()
    End Sub

    ''' <summary>
    ''' Same as the instruction handler: this box is kept out of decimal normalization by leaving
    ''' selCtrl as Nothing.
    ''' </summary>
    Private Sub txtBenefit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBenefit.Click
        If Not selCtrl Is Nothing And selCtrl IsNot txtBenefit Then
            selCtrl.TextAlign = HorizontalAlignment.Right
        End If
        CheckTxtStrIsDecimal()
        selCtrl = Nothing
        GetAllSum()
    End Sub

    ''' <summary>
    ''' Rewrites the selected box as decimal text. Empty becomes "0.00". Adding a decimal zero with
    ''' two places keeps at least two decimals, so "5" becomes "5.00" and "1.5" becomes "1.50",
    ''' while "1.234" stays unchanged. Text that is not a number makes CDec throw.
    ''' </summary>
    Private Sub CheckTxtStrIsDecimal()
        If Not selCtrl Is Nothing Then
            Dim str As String = selCtrl.Text
            If str = "" Then str = "0.00"
            ' str is a String, so the Decimal sum is turned back into text here, and CDec then
            ' parses it again on the next line.
            str = CDec(str) + (CDec("0.00"))
            selCtrl.Text = CDec(str).ToString()
        End If
    End Sub

    ''' <summary>
    ''' The section has no variable rows to count, so this always returns 0.
    ''' </summary>
    Public Function GetRowsCount() As Integer Implements IUserControl.GetRowsCount
        Return 0
    End Function

    ''' <summary>
    ''' Every numeric box, including the two numeric bookmark boxes, passes its keystrokes to
    ''' CheckInputIsDecimal with the same argument, 2.
    ''' </summary>
    Private Sub txt2011C1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2011C1.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2012C1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2012C1.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2013C1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2013C1.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2011C2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2011C2.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2012C2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2012C2.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2013C2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2013C2.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2011C3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2011C3.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2012C3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2012C3.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2013C3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2013C3.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2011C4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2011C4.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2012C4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2012C4.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txt2013C4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2013C4.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txtTotalInvestment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotalInvestment.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    Private Sub txtPaybackPeriod_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPaybackPeriod.KeyPress
        CheckInputIsDecimal(sender, e, 2)
    End Sub

    
    ''' <summary>
    ''' The KeyUp and TextChanged handlers both recompute the label, so the remaining count is
    ''' updated on typing and also when the text is set in code, for example by init.
    ''' </summary>
    Private Sub txtInstruction_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInstruction.KeyUp
        Dim txt20 As Integer = txtInstruction.MaxLength - txtInstruction.Text.Length
        Dim str As String = " 经济效益额的计算依据及社会效益说明：（限输入" & txt20.ToString() & "字）"
        Me.Label1.Text = str
    End Sub

    
    Private Sub txtInstruction_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInstruction.TextChanged
        Dim txt20 As Integer = txtInstruction.MaxLength - txtInstruction.Text.Length
        Dim str As String = " 经济效益额的计算依据及社会效益说明：（限输入" & txt20.ToString() & "字）"
        Me.Label1.Text = str
    End Sub

    ''' <summary>
    ''' Same remaining-count calculation for the benefit box, using Label2. The count can reach 0
    ''' but not less, provided MaxLength stops further input.
    ''' </summary>
    Private Sub txtBenefit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBenefit.KeyUp
        Dim txt200 As Integer = txtBenefit.MaxLength - txtBenefit.Text.Length
        Dim str1 As String = " 4.社会效益（限输入" & txt200.ToString() & "字）"
        Me.Label2.Text = str1
    End Sub

    Private Sub txtBenefit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBenefit.TextChanged
        Dim txt200 As Integer = txtBenefit.MaxLength - txtBenefit.Text.Length
        Dim str1 As String = " 4.社会效益（限输入" & txt200.ToString() & "字）"
        Me.Label2.Text = str1
    End Sub

    
End Class

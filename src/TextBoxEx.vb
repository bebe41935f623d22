' Extends the Windows Forms text box with a length limit counted in bytes of the system default
' encoding, not in characters. WndProc checks only typed characters (WM_CHAR) and pastes
' (WM_PASTE), and drops any input that would push the text past MaxByteLength. CheckByteLengthFlow
' does that sum, counting the current text, minus the selection it would replace, plus the new
' input, all through GetByteLength. RealText returns the text cut down to the limit, for text that
' became longer by another route. A limit of 0 turns every check off.
Imports System.ComponentModel

Partial Public Class TextBoxEx
    Inherits System.Windows.Forms.TextBox

    Private Const WM_CONTEXTMENU As Integer = &H7B
    Private Const WM_CHAR As Integer = &H102
    Private Const WM_CUT As Integer = &H300
    Private Const WM_COPY As Integer = &H301
    Private Const WM_PASTE As Integer = &H302
    Private Const WM_CLEAR As Integer = &H303
    Private Const WM_UNDO As Integer = &H304

    ''' <summary>
    ''' Zero means no limit, and both WndProc and RealText test for 0 before anything else.
    ''' </summary>
    Private m_MaxByteLength As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <Description("获取或设置用户可在文本框控件中键入或粘贴的最大字节数。0 为允许无限长度。"), Category("行为")> _
    Public Property MaxByteLength() As Integer
        Get
            Return m_MaxByteLength
        End Get
        Set(ByVal value As Integer)
            m_MaxByteLength = value
        End Set
    End Property

    <Browsable(False)> _
    Public ReadOnly Property RealText() As String
        Get
            If m_MaxByteLength = 0 Then
                Return Text
            ElseIf m_MaxByteLength >= GetByteLength(Text) Then
                Return Text
            Else
                Dim str As String = Text
                If String.IsNullOrEmpty(str) Then
                    Return str
                Else
                    ' Bytes are summed one character at a time, and a character is kept only while
                    ' the running total stays within the limit. With a limit of 5 and three 2-byte
                    ' characters, the totals are 2, 4 and 6, so the first two are kept.
                    Dim chars As Char() = str.ToCharArray()
                    Dim sb As New System.Text.StringBuilder()
                    Dim byteCount As Integer = 0
                    For i As Integer = 0 To chars.Length - 1
                        byteCount = byteCount + GetByteLength(chars(i).ToString())
                        If m_MaxByteLength >= byteCount Then
                            sb.Append(chars(i))
                        End If
                    Next
                    Return sb.ToString()
                End If
            End If
        End Get
    End Property

    Protected Overrides Sub WndProc(ByRef m As Message)
        If m_MaxByteLength = 0 Then
            MyBase.WndProc(m)
            Return
        End If

        Select Case m.Msg
            Case WM_CHAR
                Dim keyChar As Integer = CInt(m.WParam)
                Dim isBack As Boolean = (keyChar = 8)
                Dim isCtrl As Boolean = (keyChar = 24 OrElse keyChar = 22 OrElse keyChar = 26 OrElse keyChar = 3)

                ' Backspace and the codes grouped in isCtrl are passed on with no length check.
                If Not (isBack OrElse isCtrl) Then
                    Dim c As Char = ChrW(keyChar)
                    If CheckByteLengthFlow(c.ToString()) Then
                        Return
                    End If
                End If
                MyBase.WndProc(m)
            Case WM_PASTE
                Dim data As IDataObject = Clipboard.GetDataObject()
                If data.GetDataPresent(DataFormats.Text) Then
                    Dim pasteText As String = DirectCast(data.GetData(DataFormats.Text), String)
                    If CheckByteLengthFlow(pasteText) Then
                        ' The whole paste is rejected, not cut to fit. The message never reaches
                        ' the base control, so nothing is inserted.
                        m.Result = CType(0, IntPtr)
                        Return
                    End If
                End If
                MyBase.WndProc(m)
            Case Else
                MyBase.WndProc(m)
        End Select
    End Sub

    Private Function CheckByteLengthFlow(ByVal str As String) As Boolean
        Dim inputLength As Integer = GetByteLength(str)
        Dim selectedLength As Integer
        Dim totalLength As Integer = GetByteLength(Text)
        selectedLength = GetByteLength(Me.SelectedText)
        ' True means the input is too long. With a limit of 10, a 4-byte text, a 2-byte selection
        ' and a 2-byte input, 10 < 4 - 2 + 2 = 4 is false, so the input is allowed.
        Return m_MaxByteLength < totalLength - selectedLength + inputLength
    End Function

    Private Function GetByteLength(ByVal str As String) As Integer
        ' The count depends on the machine's default ANSI code page, so one character may count as
        ' one byte or as several.
        Return System.Text.Encoding.Default.GetBytes(str).Length
    End Function

End Class

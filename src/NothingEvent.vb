''' <summary>
''' 提供在编辑（新增、删除、修改）DataGridView时，按钮的状态切换的类
''' </summary>
Public Class NothingEvent
    Implements IButtonEvent
    ''' <summary>
    ''' The same six toolbar controls the other button states use, kept so FindMyState can disable
    ''' them all.
    ''' </summary>
    Private edit As Windows.Forms.Control
    Private save As Windows.Forms.Control
    Private add As Windows.Forms.Control
    Private del As Windows.Forms.Control
    Private moveUp As Windows.Forms.Control
    Private moveDown As Windows.Forms.Control

    Sub New(ByVal edit As Windows.Forms.Control, ByVal save As Windows.Forms.Control, ByVal add As Windows.Forms.Control, ByVal del As Windows.Forms.Control, ByVal moveUp As Windows.Forms.Control, ByVal moveDown As Windows.Forms.Control)
        Me.edit = edit
        Me.save = save
        Me.add = add
        Me.del = del
        Me.moveDown = moveDown
        Me.moveUp = moveUp
    End Sub

    ''' <summary>
    ''' Fully locked state: every button, the edit button included, is disabled, while the edit
    ''' caption is still reset to "编辑".
    ''' </summary>
    Public Sub FindMyState() Implements IButtonEvent.FindMyState
        edit.Text = "编辑"
        edit.Enabled = False
        save.Enabled = False
        add.Enabled = False
        del.Enabled = False
        moveDown.Enabled = False
        moveUp.Enabled = False
    End Sub

    ''' <summary>
    ''' Each click handler in this class returns Me, so no button press leads from this state to
    ''' another one.
    ''' </summary>
    Public Function AddClick() As IButtonEvent Implements IButtonEvent.AddClick
        Return Me
    End Function

    Public Function DelClick() As IButtonEvent Implements IButtonEvent.DelClick
        Return Me
    End Function

    Public Function EditClick() As IButtonEvent Implements IButtonEvent.EditClick
        Return Me
    End Function

    Public Function MoveDownClick() As IButtonEvent Implements IButtonEvent.MoveDownClick
        Return Me
    End Function

    Public Function MoveUpClick() As IButtonEvent Implements IButtonEvent.MoveUpClick
        Return Me
    End Function

    Public Function SaveClick() As IButtonEvent Implements IButtonEvent.SaveClick
        Return Me
    End Function

    ''' <summary>
    ''' Leaving is never blocked by this state, even though nothing can be done in it.
    ''' </summary>
    Public Function CanExit() As Boolean Implements IButtonEvent.CanExit
        Return True
    End Function
End Class

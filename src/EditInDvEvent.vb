''' <summary>
''' 提供在编辑（新增、删除、修改）DataGridView时，按钮的状态切换的类
''' </summary>
Public Class EditInDvEvent
    Implements IButtonEvent
    ''' <summary>
    ''' The six controls are the toolbar buttons this state switches on and off; they are handed
    ''' unchanged to the next state object, so each state in the chain drives the same buttons.
    ''' </summary>
    Private edit As Windows.Forms.Control
    Private save As Windows.Forms.Control
    Private add As Windows.Forms.Control
    Private del As Windows.Forms.Control
    Private moveUp As Windows.Forms.Control
    Private moveDown As Windows.Forms.Control
    ''' <summary>
    ''' Row count supplied at construction; this class only stores it and forwards it to
    ''' CancelInDvEvent when editing starts.
    ''' </summary>
    Private rowsLength As Integer
    ''' <summary>
    ''' 当新增表格行设置的最大值,默认为零，不设最大值
    ''' </summary>
    Private max As Int16 = 0
    ''' <summary>
    ''' 必须传入DataGridView控件行数的控件，的rowsLength属性,主要传入DataGridView.Rows.Length
    ''' </summary>
    Sub New(ByVal rowsLength As Integer, ByVal edit As Windows.Forms.Control, ByVal save As Windows.Forms.Control, ByVal add As Windows.Forms.Control, ByVal del As Windows.Forms.Control, ByVal moveUp As Windows.Forms.Control, ByVal moveDown As Windows.Forms.Control)
        Me.rowsLength = rowsLength
        Me.edit = edit
        Me.save = save
        Me.add = add
        Me.del = del
        Me.moveDown = moveDown
        Me.moveUp = moveUp
    End Sub
    ''' <summary>
    ''' 设置新增行的最大值
    ''' </summary>
    Sub New(ByVal rowsLength As Integer, ByVal max As Int16, ByVal edit As Windows.Forms.Control, ByVal save As Windows.Forms.Control, ByVal add As Windows.Forms.Control, ByVal del As Windows.Forms.Control, ByVal moveUp As Windows.Forms.Control, ByVal moveDown As Windows.Forms.Control)
        Me.rowsLength = rowsLength
        ' The limit is only kept here to be passed on to CancelInDvEvent; the first constructor
        ' leaves it at 0, meaning no limit.
        Me.max = max
        Me.edit = edit
        Me.save = save
        Me.add = add
        Me.del = del
        Me.moveDown = moveDown
        Me.moveUp = moveUp
    End Sub

    ''' <summary>
    ''' Idle state: only the edit button is usable, captioned "编辑", while save, add, delete and both
    ''' move buttons stay disabled until editing begins.
    ''' </summary>
    Public Sub FindMyState() Implements IButtonEvent.FindMyState
        edit.Text = "编辑"
        edit.Enabled = True
        save.Enabled = False
        add.Enabled = False
        del.Enabled = False
        moveDown.Enabled = False
        moveUp.Enabled = False
    End Sub

    ''' <summary>
    ''' Clicks other than edit have no effect in this state; returning Me keeps the caller's current
    ''' state unchanged.
    ''' </summary>
    Public Function AddClick() As IButtonEvent Implements IButtonEvent.AddClick
        Return Me
    End Function

    Public Function DelClick() As IButtonEvent Implements IButtonEvent.DelClick
        Return Me
    End Function

    ''' <summary>
    ''' Edit switches to CancelInDvEvent, handing over the same row count, row limit and controls;
    ''' FindMyState runs on the new state before it is returned, so the buttons already match it
    ''' when the caller stores the result.
    ''' </summary>
    Public Function EditClick() As IButtonEvent Implements IButtonEvent.EditClick
        Dim result As IButtonEvent = New CancelInDvEvent(Me.rowsLength, Me.max, Me.edit, Me.save, Me.add, Me.del, Me.moveUp, Me.moveDown)
        result.FindMyState()
        Return result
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
    ''' Nothing is being edited here, so leaving is never blocked.
    ''' </summary>
    Public Function CanExit() As Boolean Implements IButtonEvent.CanExit
        Return True
    End Function
End Class

''' <summary>
''' Viewing state of the button state machine for panels edited as a whole. FindMyState labels the
''' edit button "编辑" and disables save, add, delete and both move buttons, and every click except
''' edit returns this same object unchanged. EditClick builds a CancelEvent over the same six
''' controls, applies its layout and returns it for the caller to keep as the panel's current state.
''' CanExit is True, so DoCheckCloseForm lets the form close while a panel is in this state.
''' </summary>
Public Class EditEvent
    Implements IButtonEvent
    Dim edit As Control
    Dim save As Control
    Dim add As Control
    Dim del As Control
    Dim moveUp As Control
    Dim moveDown As Control


    Public Sub New(edit As Control, save As Control, add As Control, del As Control, moveUp As Control, moveDown As Control)
        Me.edit = edit
        Me.save = save
        Me.add = add
        Me.del = del
        Me.moveDown = moveDown
        Me.moveUp = moveUp
    End Sub

    Public Sub FindMyState() Implements IButtonEvent.FindMyState
        edit.Text = "编辑"
        edit.Enabled = True
        save.Enabled = False
        add.Enabled = False
        del.Enabled = False
        moveDown.Enabled = False
        moveUp.Enabled = False
    End Sub

    Public Function AddClick() As IButtonEvent Implements IButtonEvent.AddClick
        Return Me
    End Function
    Public Function DelClick() As IButtonEvent Implements IButtonEvent.DelClick
        Return Me
    End Function
    Public Function EditClick() As IButtonEvent Implements IButtonEvent.EditClick

        Dim ui As IButtonEvent = New CancelEvent(edit, save, add, del, moveUp, moveDown)
        ui.FindMyState()
        Return ui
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

    Public Function CanExit() As Boolean Implements IButtonEvent.CanExit
        Return True
    End Function


End Class

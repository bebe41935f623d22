''' <summary>
''' Editing counterpart of EditEvent. FindMyState relabels the edit button "取消" and enables only it
''' and save, so add, delete and the move buttons stay disabled and their clicks return the same
''' object. EditClick (cancel) and SaveClick both hand back a fresh EditEvent on the same controls
''' after applying its layout. SaveClick also marks g_doc as changed and saves it when a document is
''' open. CanExit is False, so CheckCloseForm cancels form closing and brings this panel forward
''' while it is in this state.
''' </summary>
Public Class CancelEvent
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
        edit.Text = "取消"
        edit.Enabled = True
        save.Enabled = True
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
        Dim ui As IButtonEvent = New EditEvent(edit, save, add, del, moveUp, moveDown)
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
        Dim ui As IButtonEvent = New EditEvent(edit, save, add, del, moveUp, moveDown)
        ui.FindMyState()
        If g_doc IsNot Nothing Then
            g_doc.Saved = False
            g_doc.Save()
        End If
        Return ui
    End Function

    Public Function CanExit() As Boolean Implements IButtonEvent.CanExit
        Return False
    End Function
End Class

''' <summary>
''' Editing state of the button state machine for a panel with a list of rows. The edit button reads
''' "取消" and save is enabled. Add stays enabled until rowsLength reaches max, where 0 means no
''' limit. Delete needs at least one row, and the move buttons need two. Add and delete clicks
''' change the count, clamp it to 0..max and reapply the buttons: with max 5 and 4 rows, Add makes
''' 5, shows the limit message and disables add. Cancelling returns an EditInDvEvent built from
''' lengthOld, the count on entry. Saving passes the current count and saves g_doc when it is set.
''' CanExit is False.
''' </summary>
Public Class CancelInDvEvent
    Implements IButtonEvent

    Dim edit As Control
    Dim save As Control
    Dim add As Control
    Dim del As Control
    Dim moveUp As Control
    Dim moveDown As Control

    Dim lengthOld As Integer
    Dim rowsLength As Integer

    Dim max As Short = 0

    Public Sub New(length As Integer, max As Short, edit As Control, save As Control, add As Control, del As Control, moveUp As Control, moveDown As Control)
        rowsLength = length
        lengthOld = length
        Me.max = max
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
        If max <> 0 Then
            If rowsLength >= max Then
                add.Enabled = False
            Else
                add.Enabled = True
            End If
        Else
            add.Enabled = True
        End If

        If rowsLength > 0 Then
            del.Enabled = True
        Else
            del.Enabled = False
        End If
        If rowsLength > 1 Then
            moveDown.Enabled = True
            moveUp.Enabled = True
        Else
            moveDown.Enabled = False
            moveUp.Enabled = False
        End If
    End Sub

    Public Function AddClick() As IButtonEvent Implements IButtonEvent.AddClick
        rowsLength += 1
        If max <> 0 And rowsLength >= max Then
            MsgBox("已经达到最大" & max & "行！")
            rowsLength = max
        End If

        Me.FindMyState()
        Return Me
    End Function
    Public Function DelClick() As IButtonEvent Implements IButtonEvent.DelClick
        rowsLength -= 1
        If rowsLength <= 0 Then
            MsgBox("已经删除了所有的行！")
            rowsLength = 0
        End If

        Me.FindMyState()
        Return Me
    End Function

    Public Function EditClick() As IButtonEvent Implements IButtonEvent.EditClick
        Dim ui As IButtonEvent = New EditInDvEvent(lengthOld, max, edit, save, add, del, moveUp, moveDown)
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
        Dim ui As IButtonEvent = New EditInDvEvent(rowsLength, max, edit, save, add, del, moveUp, moveDown)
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

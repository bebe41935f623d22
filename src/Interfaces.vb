''' <summary>
''' Defines two independent contracts: one for a control that saves, edits and reorders rows, one
''' for handlers of button clicks.
''' </summary>
Public Interface IUserControl
    Function Save() As Boolean
    Sub Edit()
    Sub Cancel()
    Function Add() As Boolean
    Sub Del()
    Sub MoveUp()
    Sub MoveDown()
    Function GetRowsCount() As Integer
End Interface


''' <summary>
''' Each click method returns an IButtonEvent, so a caller can swap its current handler for the
''' returned one after every click.
''' </summary>
Public Interface IButtonEvent
    Function EditClick() As IButtonEvent
    Function SaveClick() As IButtonEvent
    Function AddClick() As IButtonEvent
    Function DelClick() As IButtonEvent
    Function MoveUpClick() As IButtonEvent
    Function MoveDownClick() As IButtonEvent
    Sub FindMyState()
    Function CanExit() As Boolean

End Interface

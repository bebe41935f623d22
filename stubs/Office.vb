' Stand-in for Microsoft.Office.Core (Office's command bars): Word cannot run here, so the
' toolbar that PeltaFenCom.addbutton builds is kept in memory on the document.
Namespace Microsoft.Office.Core

    Public Enum MsoControlType
        msoControlButton = 1
    End Enum

    Public Enum MsoButtonStyle
        msoButtonIconAndCaption = 3
    End Enum

    Public Enum MsoBarPosition
        msoBarTop = 1
    End Enum

    Public Enum MsoTriState
        msoFalse = 0
        msoTrue = -1
    End Enum

    Public Enum MsoPresetTextEffect
        msoTextEffect1 = 0
    End Enum

    ''' <summary>
    ''' Starts empty, and Add accepts a name already held. Word's collection also holds its built-in
    ''' bars and raises an error on a duplicate name.
    ''' </summary>
    Public Class CommandBars
        Private ReadOnly bars As New List(Of CommandBar)

        Public Function Add(Optional Name As String = Nothing) As CommandBar
            Dim bar As New CommandBar(Me, Name)
            bars.Add(bar)
            Return bar
        End Function

        ''' <summary>A bar by name; Word raises an error for a name it does not hold.</summary>
        Default Public ReadOnly Property Item(name As String) As CommandBar
            Get
                Dim bar As CommandBar = bars.Find(Function(b) b.Name = name)
                If bar Is Nothing Then Throw New ArgumentException("No command bar named " & name)
                Return bar
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return bars.Count
            End Get
        End Property

        ''' <summary>Walks a copy, so a loop may delete the bar it stands on.</summary>
        Public Function GetEnumerator() As IEnumerator
            Return New List(Of CommandBar)(bars).GetEnumerator()
        End Function

        Friend Sub Remove(bar As CommandBar)
            bars.Remove(bar)
        End Sub
    End Class

    Public Class CommandBar
        Private ReadOnly owner As CommandBars
        Public Property Name As String
        Public Property Visible As Boolean
        Public Property Enabled As Boolean = True
        Public Property Position As MsoBarPosition
        Public ReadOnly Property Controls As New CommandBarControls()

        Friend Sub New(owner As CommandBars, name As String)
            Me.owner = owner
            Me.Name = name
        End Sub

        Public Sub Delete()
            owner.Remove(Me)
        End Sub

        ''' <summary>Back to the bar's built-in state: no added buttons.</summary>
        Public Sub Reset()
            Controls.Clear()
        End Sub
    End Class

    Public Class CommandBarControls
        Private ReadOnly buttons As New List(Of CommandBarButton)

        ''' <summary>
        ''' Type and Id are ignored, so a plain button is always made. In Office, Type chooses the
        ''' kind of control and Id a built-in one.
        ''' </summary>
        Public Function Add(Optional Type As MsoControlType = MsoControlType.msoControlButton, Optional Id As Integer = 1) As CommandBarButton
            Dim button As New CommandBarButton()
            buttons.Add(button)
            Return button
        End Function

        Default Public ReadOnly Property Item(index As Integer) As CommandBarButton
            Get
                Return buttons(index - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return buttons.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator
            Return New List(Of CommandBarButton)(buttons).GetEnumerator()
        End Function

        Friend Sub Clear()
            buttons.Clear()
        End Sub
    End Class

    Public Class CommandBarButton
        Public Property Caption As String
        Public Property Style As MsoButtonStyle
        Public Property FaceId As Integer
        Public Property OnAction As String
        Public Property Enabled As Boolean = True
    End Class

End Namespace

Partial Public Class ChildDialogText4Award
    Inherits Word_ConditionFindPage

    ''' <summary>
    ''' The designer's InitializeComponent is empty, so this adds nothing beyond the base class.
    ''' </summary>
    Public Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub


End Class

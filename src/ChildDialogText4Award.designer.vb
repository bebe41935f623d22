#Region " Windows 窗体设计器生成的代码 "
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChildDialogText4Award
    Inherits Word_ConditionFindPage

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '需要由 Windows 窗体设计器使用
    Private Sub InitializeComponent()
    End Sub

End Class
#End Region

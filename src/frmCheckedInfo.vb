''' <summary>
''' Form whose Load event is handled but does no work.
''' </summary>
Public Class FrmCheckedInfo

    Private Sub FrmCheckedInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class

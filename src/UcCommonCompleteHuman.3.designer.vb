Partial Class UcCommonCompleteHuman
    Inherits System.Windows.Forms.UserControl

End Class

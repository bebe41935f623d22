<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHighNaturalScienceBaseInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel6 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents txtResultsNo As TextBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label14 As Label
    Friend WithEvents Panel50 As Panel
    Friend WithEvents txtPlanAndFundName As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Panel49 As Panel
    Friend WithEvents txtSubHeading As TextBox
    Friend WithEvents Panel48 As Panel
    Friend WithEvents txtEnglishName As TextBox
    Friend WithEvents Panel47 As Panel
    Friend WithEvents txtChineseName As TextBox
    Friend WithEvents Panel46 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel45 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Panel37 As Panel
    Friend WithEvents Label23 As Label
    Friend WithEvents Panel35 As Panel
    Friend WithEvents txtCode2 As TextBox
    Friend WithEvents Panel36 As Panel
    Friend WithEvents Panel33 As Panel
    Friend WithEvents txtCode1 As TextBox
    Friend WithEvents Panel34 As Panel
    Friend WithEvents Panel31 As Panel
    Friend WithEvents txtSubject2 As TextBox
    Friend WithEvents Panel32 As Panel
    Friend WithEvents Panel23 As Panel
    Friend WithEvents txtRecUnit As TextBox
    Friend WithEvents Panel20 As Panel
    Friend WithEvents txtTechnicalField As TextBox
    Friend WithEvents Panel17 As Panel
    Friend WithEvents txtComplete As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Panel15 As Panel
    Friend WithEvents txtStartTime As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Label18 As Label
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Label16 As Label
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents txtApply As TextBox
    Friend WithEvents txtWarrant As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Label25 As Label
    Friend WithEvents Panel18 As Panel
    Friend WithEvents lblReviewGroup As Label
    Friend WithEvents txtReviewGroup As TextBox
    Friend WithEvents Panel21 As Panel
    Friend WithEvents txtSource As TextBox
    Friend WithEvents Panel22 As Panel
    Friend WithEvents txtRecNo As TextBox
    Friend WithEvents Panel29 As Panel
    Friend WithEvents txtSubject1 As TextBox
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txtPropertyRight As TextBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents txtRecTime As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents lblRecUnitCode As Label
    Friend WithEvents lblSourceCode As Label
    Friend WithEvents pnlStandard As Panel
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents txtOtherPropertyRights As TextBox
    Friend WithEvents txtEnterpriseStandard As TextBox
    Friend WithEvents txtLocalStandard As TextBox
    Friend WithEvents txtOccupationStandard As TextBox
    Friend WithEvents txtNationalStandard As TextBox
    Friend WithEvents txtInternationalStandard As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHighTechnologyProgressBaseInfo
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base class always releases the control and its window handle,
        ' even if disposing a child component throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be gone, so the component list is only cleaned up on an explicit
            ' Dispose. The list stays Nothing if no component needing a container was added, hence
            ' the null check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call gets the same flag so it can choose the same managed or unmanaged
            ' cleanup path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The designer regenerates this class, so hand edits in this part may be overwritten. Every
    ''' control is declared WithEvents, so Handles clauses can name it, and assigning a new control
    ''' to a field moves those handlers from the old control to the new one. Renaming a field breaks
    ''' every Handles clause that names it. Friend access lets other code in the same assembly read
    ''' and set the fields directly.
    ''' </summary>
    Friend WithEvents txtPublish As System.Windows.Forms.TextBox
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents txtAwardCls As System.Windows.Forms.TextBox
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents txtPlanAndFundName As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents txtSubHeading As System.Windows.Forms.TextBox
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents txtEnglishName As System.Windows.Forms.TextBox
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents txtChineseName As System.Windows.Forms.TextBox
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents txtSecReviewMechanism As System.Windows.Forms.TextBox
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This is the only numeric control in the panel. Its Value is a Decimal limited by its Minimum
    ''' and Maximum, so code that stores it as an integer has to convert it.
    ''' </summary>
    Friend WithEvents nudSecrecyTerm As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The secrecy date, start, completion and recommendation times are plain TextBoxes, not date
    ''' pickers, so any text can be entered and nothing here checks that it is a date.
    ''' </summary>
    Friend WithEvents txtSecretDate As System.Windows.Forms.TextBox
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents txtSecrecyLevel As System.Windows.Forms.TextBox
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents txtCode2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents txtCode1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents txtSubject2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents txtRecUnit As System.Windows.Forms.TextBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents txtTechnicalField As System.Windows.Forms.TextBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents txtIndustry As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents txtComplete As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents txtStartTime As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The application and grant counts are also free text, so they need parsing and checking
    ''' before they can be used as numbers.
    ''' </summary>
    Friend WithEvents txtApply As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrant As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents lblReviewGroup As System.Windows.Forms.Label
    Friend WithEvents txtReviewGroup As System.Windows.Forms.TextBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents txtRecNo As System.Windows.Forms.TextBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents txtResultsNo As System.Windows.Forms.TextBox
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents txtSubject1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPropertyRight As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These Code labels are separate controls from the text boxes of the same topic. Setting a
    ''' text box does not change its label, so each pair has to be kept in step on its own.
    ''' </summary>
    Friend WithEvents lblPublishCode As System.Windows.Forms.Label
    Friend WithEvents lblRecUnitCode As System.Windows.Forms.Label
    Friend WithEvents lblSecrecyLevelCode As System.Windows.Forms.Label
    Friend WithEvents lblIndustryCode As System.Windows.Forms.Label
    Friend WithEvents lblSourceCode As System.Windows.Forms.Label
    Friend WithEvents lblAwardClsCode As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents txtRecTime As System.Windows.Forms.TextBox
    Friend WithEvents pnlStandard As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtOtherPropertyRights As System.Windows.Forms.TextBox
    Friend WithEvents txtEnterpriseStandard As System.Windows.Forms.TextBox
    Friend WithEvents txtLocalStandard As System.Windows.Forms.TextBox
    Friend WithEvents txtOccupationStandard As System.Windows.Forms.TextBox
    Friend WithEvents txtNationalStandard As System.Windows.Forms.TextBox
    Friend WithEvents txtInternationalStandard As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
End Class

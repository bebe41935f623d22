<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcCommonCompleteHuman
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

    Friend WithEvents TheCompletionOfTheHumanSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtCompanyAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtTurtle As System.Windows.Forms.TextBox
    Friend WithEvents txtParties As System.Windows.Forms.TextBox
    Friend WithEvents txtBirthplace As System.Windows.Forms.TextBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents txtContribute As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents txtJoinTo As System.Windows.Forms.TextBox
    Friend WithEvents txtJoinFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents txtTechnicalTitle As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents txtGraduateSchool As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtHomeAddress As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtPostalAddress As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtJob As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtIdentity As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtBirth As System.Windows.Forms.TextBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents txtGraduationTime As System.Windows.Forms.TextBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents txtProfessionalExpertise As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents txtReward As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtSex As System.Windows.Forms.TextBox
    Friend WithEvents lblSexCode As System.Windows.Forms.Label
    Friend WithEvents lblTechnicalTitleCode As System.Windows.Forms.Label
    Friend WithEvents lblDegreeCode As System.Windows.Forms.Label
    Friend WithEvents lblDegreeOfEducationCode As System.Windows.Forms.Label
    Friend WithEvents lblTurtleCode As System.Windows.Forms.Label
    Friend WithEvents lblCountryCode As System.Windows.Forms.Label
    Friend WithEvents lblNationCode As System.Windows.Forms.Label
    Friend WithEvents lblCompanyAddressCode As System.Windows.Forms.Label
    Friend WithEvents lblPartiesCode As System.Windows.Forms.Label
    Friend WithEvents 排名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 姓名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 出生年月 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 性别 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 党派 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 工作单位 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 所在地 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 电子邮箱 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 移动电话 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 出生地 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 民族 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 身份证号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 国籍 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 行政职务 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 归国人员 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 归国时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 办公电话 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 通讯地址 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 邮政编码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 家庭住址 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 住宅电话 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 毕业学校 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 毕业时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 文化程度 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 技术职称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 专业专长 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 最高学位 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 曾获奖励情况 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 参加本项目的开始时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 参加本项目的结束时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 贡献 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 性别代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 民族代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 党派代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 国籍代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 归国人员代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 所在地代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 文化程度代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 技术职称代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 最高学位代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDegree As System.Windows.Forms.TextBox
    Friend WithEvents txtDegreeOfEducation As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtHomePhohe As System.Windows.Forms.TextBox
    Friend WithEvents txtPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtTurtleTime As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtNation As System.Windows.Forms.TextBox
    Friend WithEvents txtRanking As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel

    Private initRowsCount As Integer
    Private selectedIndex As Integer
    Private maxRowIndex As Integer
    Private range As BookMarksRange
    Private labelStr As String
End Class
